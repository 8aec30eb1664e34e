Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Data.OleDb
Imports System.Timers
Imports System.EventArgs
Imports System.Globalization.CultureInfo
Imports System.TimeZone
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any Sub that takes one String and returns nothing fits this signature, so such a method can
    ''' be stored, passed or invoked through ChangeTxt.
    ''' </summary>
    Private Delegate Sub ChangeTxt(ByVal txt As [String])


End Class
