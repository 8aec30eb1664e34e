' Holds the form's public state as fields only, such as received text, torque and calibration
' values and the CMStoBNK integer arrays, shared by every member of the partial class.
Imports System.Text
Imports System.Threading
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public indata As String
    ''' <summary>
    ''' Start_Flag and Clean_flag start as False, and each String field starts as Nothing until it
    ''' is assigned.
    ''' </summary>
    Public Start_Flag As Boolean
    Public Clean_flag As Boolean
    Public Rxparser As String
    ''' <summary>
    ''' The nine CMStoBNK arrays are Nothing until they are sized with ReDim or assigned, so
    ''' indexing them before that throws NullReferenceException.
    ''' </summary>
    Public CMStoBNKYEARH() As Integer
    Public CMStoBNKYEARL() As Integer
    Public CMStoBNKMonth() As Integer
    Public CMStoBNKDate() As Integer
    Public CMStoBNKHour() As Integer
    Public CMStoBNKMinute() As Integer
    Public CMStoBNKGR() As Integer
    Public CMStoBNKMRH() As Integer
    Public CMStoBNKMRL() As Integer
    Public MinTorque As Integer
    Public MaxTorque As Integer
    Public MinTorque_Unit As Double
    Public MaxTorque_Unit As Double
    Public RPM_L_DEC As Integer
    Public TorqueRxString As String
    Public TorqueRxString2 As String
    Public strIncoming2 As String
    Public ID1 As String
    Public ID2 As String
    ''' <summary>
    ''' Min, Max, Multiple and SIO take the String type of the As clause after them, and the four
    ''' ReceivedData arrays stay Nothing until they are sized.
    ''' </summary>
    Public ascii() As Byte, Min, Max, Multiple, SIO As String, ReceivedDataMin(), ReceivedDataMax(), ReceivedDataMultiple(), ReceivedDataSIO() As String
    Public strIncoming As String
    Public Model As String
    Public Cal_Status As String
    Public ByteReceive() As Byte
    ''' <summary>
    ''' Every name here is a String, since each name without its own type takes the type of the
    ''' final As clause.
    ''' </summary>
    Public Mode_82_100, Mode_82_10, Mode_82_1, Mode_82_01, Mode_82_001, Slope_HI, Slope_LO, Intercept_HI, Intercept_LO As String

    'Required by the Windows Form Designer

End Class
