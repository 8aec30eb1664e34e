Imports System.IO
Public Class EDIT
    Private Sub Button_Load_Click(sender As Object, e As EventArgs) Handles Button_Load.Click

        ' Clearing first makes each load replace the grid's contents instead of appending to them.
        DataGridView_ReceivedData.Rows.Clear()
        ' This relative path resolves against the process's current working directory.
        Dim filepath As String = ".\Model.CFG"
        If File.Exists(filepath) Then
            Dim objReader As StreamReader = New StreamReader(filepath)
            Dim temp As String
            While objReader.Peek <> -1
                temp = objReader.ReadLine()
                ' Every "/" is removed before splitting, and saving never writes one back, so
                ' slashes in cell text do not survive a reload.
                temp = temp.Replace("/", "")
                ' One cell per "|"-separated field, so "a|b|c" fills three columns.
                Dim Fields() As String = Split(temp, "|")
                DataGridView_ReceivedData.Rows.Add(Fields)
            End While ' Close stream
            objReader.Close()
        End If


    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click

        ' Deleting and recreating the file empties it, so the per-row appends below start from
        ' nothing.
        If File.Exists(".\Model.CFG") Then
            Dim lFi As New System.IO.FileInfo(".\Model.CFG")
            lFi.Delete()
            Dim sw As New System.IO.StreamWriter(".\Model.CFG", True)
            sw.Dispose()
            sw.Close()
        End If
        Dim param As String = ""
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim para As String

        Try
            param = ""
            ' Count - 2 leaves out the grid's last row.
            For j = 0 To DataGridView_ReceivedData.Rows.Count - 2
                For k = 0 To DataGridView_ReceivedData.Columns.Count - 1
                    ' DBNull cells are written as empty fields.
                    If Not TypeOf DataGridView_ReceivedData.Rows(j).Cells(k).Value Is DBNull Then
                        para = DataGridView_ReceivedData.Item(k, j).Value
                    Else : para = ""
                    End If
                    If k = DataGridView_ReceivedData.Columns.Count - 1 Then
                        param += para
                    Else : param += para + "|"
                    End If
                Next
                param += vbCrLf
                ' Each row is appended on its own, so an exception part-way leaves the earlier
                ' rows in the file.
                My.Computer.FileSystem.WriteAllText(".\Model.CFG", param, True)
                param = ""
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    Private Sub EDIT_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button_Load.PerformClick()
    End Sub
End Class
