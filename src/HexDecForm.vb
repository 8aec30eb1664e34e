''' <summary>
''' Switches the text of 51 labels between hexadecimal and decimal each time Button1 is clicked. The
''' labels form three groups of seventeen: MinH, MaxH and Mult. The HexDec field records which base
''' the labels are currently read in. On each click, the handler checks that field, rewrites every
''' label using either a base 16 parse or Hex, and then flips the field for the next click. A round
''' trip makes hex upper case, so "1f" becomes "31" and then "1F".
''' </summary>
Public Class HexDecForm
    ''' <summary>
    ''' False means the labels are read as hex, so the first click parses them as base 16. Each
    ''' click flips the value, and nothing else in this class sets it.
    ''' </summary>
    Dim HexDec As Boolean = False

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each label is parsed as base 16, so "1F" becomes "31", and "80000000" becomes
        ' "2147483648" as a Long. Text that is not hex, such as "...", is left as it is and the
        ' other labels are still converted, so the flag below always matches them.
        On Error Resume Next
        If HexDec = False Then
            'Dec
            MinH1.Text = Convert.ToInt64(MinH1.Text, 16)
            MinH2.Text = Convert.ToInt64(MinH2.Text, 16)
            MinH3.Text = Convert.ToInt64(MinH3.Text, 16)
            MinH4.Text = Convert.ToInt64(MinH4.Text, 16)
            MinH5.Text = Convert.ToInt64(MinH5.Text, 16)
            MinH6.Text = Convert.ToInt64(MinH6.Text, 16)
            MinH7.Text = Convert.ToInt64(MinH7.Text, 16)
            MinH8.Text = Convert.ToInt64(MinH8.Text, 16)
            MinH9.Text = Convert.ToInt64(MinH9.Text, 16)
            MinH10.Text = Convert.ToInt64(MinH10.Text, 16)
            MinH11.Text = Convert.ToInt64(MinH11.Text, 16)
            MinH12.Text = Convert.ToInt64(MinH12.Text, 16)
            MinH13.Text = Convert.ToInt64(MinH13.Text, 16)
            MinH14.Text = Convert.ToInt64(MinH14.Text, 16)
            MinH15.Text = Convert.ToInt64(MinH15.Text, 16)
            MinH16.Text = Convert.ToInt64(MinH16.Text, 16)
            MinH17.Text = Convert.ToInt64(MinH17.Text, 16)
            ' The seventeen MaxH labels get the same base 16 parse as the MinH labels above, each
            ' in its own statement, so a failure in one never stops the next.
            MaxH1.Text = Convert.ToInt64(MaxH1.Text, 16)
            MaxH2.Text = Convert.ToInt64(MaxH2.Text, 16)
            MaxH3.Text = Convert.ToInt64(MaxH3.Text, 16)
            MaxH4.Text = Convert.ToInt64(MaxH4.Text, 16)
            MaxH5.Text = Convert.ToInt64(MaxH5.Text, 16)
            MaxH6.Text = Convert.ToInt64(MaxH6.Text, 16)
            MaxH7.Text = Convert.ToInt64(MaxH7.Text, 16)
            MaxH8.Text = Convert.ToInt64(MaxH8.Text, 16)
            MaxH9.Text = Convert.ToInt64(MaxH9.Text, 16)
            MaxH10.Text = Convert.ToInt64(MaxH10.Text, 16)
            MaxH11.Text = Convert.ToInt64(MaxH11.Text, 16)
            MaxH12.Text = Convert.ToInt64(MaxH12.Text, 16)
            MaxH13.Text = Convert.ToInt64(MaxH13.Text, 16)
            MaxH14.Text = Convert.ToInt64(MaxH14.Text, 16)
            MaxH15.Text = Convert.ToInt64(MaxH15.Text, 16)
            MaxH16.Text = Convert.ToInt64(MaxH16.Text, 16)
            MaxH17.Text = Convert.ToInt64(MaxH17.Text, 16)
            ' The Mult labels get the same treatment. They are the last group of the 51 that the
            ' flag is kept in step with.
            Mult1.Text = Convert.ToInt64(Mult1.Text, 16)
            Mult2.Text = Convert.ToInt64(Mult2.Text, 16)
            Mult3.Text = Convert.ToInt64(Mult3.Text, 16)
            Mult4.Text = Convert.ToInt64(Mult4.Text, 16)
            Mult5.Text = Convert.ToInt64(Mult5.Text, 16)
            Mult6.Text = Convert.ToInt64(Mult6.Text, 16)
            Mult7.Text = Convert.ToInt64(Mult7.Text, 16)
            Mult8.Text = Convert.ToInt64(Mult8.Text, 16)
            Mult9.Text = Convert.ToInt64(Mult9.Text, 16)
            Mult10.Text = Convert.ToInt64(Mult10.Text, 16)
            Mult11.Text = Convert.ToInt64(Mult11.Text, 16)
            Mult12.Text = Convert.ToInt64(Mult12.Text, 16)
            Mult13.Text = Convert.ToInt64(Mult13.Text, 16)
            Mult14.Text = Convert.ToInt64(Mult14.Text, 16)
            Mult15.Text = Convert.ToInt64(Mult15.Text, 16)
            Mult16.Text = Convert.ToInt64(Mult16.Text, 16)
            Mult17.Text = Convert.ToInt64(Mult17.Text, 16)
            ' The flag flips once all 51 labels have been through the conversion, so keep this
            ' below all 51 assignments.
            HexDec = True
            Exit Sub
        ElseIf HexDec = True Then
            'Hex
            MinH1.Text = Hex(MinH1.Text)
            MinH2.Text = Hex(MinH2.Text)
            MinH3.Text = Hex(MinH3.Text)
            MinH4.Text = Hex(MinH4.Text)
            MinH5.Text = Hex(MinH5.Text)
            MinH6.Text = Hex(MinH6.Text)
            MinH7.Text = Hex(MinH7.Text)
            MinH8.Text = Hex(MinH8.Text)
            MinH9.Text = Hex(MinH9.Text)
            MinH10.Text = Hex(MinH10.Text)
            MinH11.Text = Hex(MinH11.Text)
            MinH12.Text = Hex(MinH12.Text)
            MinH13.Text = Hex(MinH13.Text)
            MinH14.Text = Hex(MinH14.Text)
            MinH15.Text = Hex(MinH15.Text)
            MinH16.Text = Hex(MinH16.Text)
            MinH17.Text = Hex(MinH17.Text)
            MaxH1.Text = Hex(MaxH1.Text)
            MaxH2.Text = Hex(MaxH2.Text)
            MaxH3.Text = Hex(MaxH3.Text)
            MaxH4.Text = Hex(MaxH4.Text)
            MaxH5.Text = Hex(MaxH5.Text)
            MaxH6.Text = Hex(MaxH6.Text)
            MaxH7.Text = Hex(MaxH7.Text)
            MaxH8.Text = Hex(MaxH8.Text)
            MaxH9.Text = Hex(MaxH9.Text)
            MaxH10.Text = Hex(MaxH10.Text)
            MaxH11.Text = Hex(MaxH11.Text)
            MaxH12.Text = Hex(MaxH12.Text)
            MaxH13.Text = Hex(MaxH13.Text)
            MaxH14.Text = Hex(MaxH14.Text)
            MaxH15.Text = Hex(MaxH15.Text)
            MaxH16.Text = Hex(MaxH16.Text)
            MaxH17.Text = Hex(MaxH17.Text)
            Mult1.Text = Hex(Mult1.Text)
            Mult2.Text = Hex(Mult2.Text)
            Mult3.Text = Hex(Mult3.Text)
            Mult4.Text = Hex(Mult4.Text)
            Mult5.Text = Hex(Mult5.Text)
            Mult6.Text = Hex(Mult6.Text)
            Mult7.Text = Hex(Mult7.Text)
            Mult8.Text = Hex(Mult8.Text)
            Mult9.Text = Hex(Mult9.Text)
            Mult10.Text = Hex(Mult10.Text)
            Mult11.Text = Hex(Mult11.Text)
            Mult12.Text = Hex(Mult12.Text)
            Mult13.Text = Hex(Mult13.Text)
            Mult14.Text = Hex(Mult14.Text)
            Mult15.Text = Hex(Mult15.Text)
            Mult16.Text = Hex(Mult16.Text)
            Mult17.Text = Hex(Mult17.Text)
            ' As in the other branch, this runs after every label, even when some labels kept
            ' their text because Hex could not read them, so the next click parses all of them as
            ' base 16 again.
            HexDec = False
            Exit Sub
        End If
    End Sub
End Class
