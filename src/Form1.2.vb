Imports DevComponents.DotNetBar
Imports System.Globalization.DateTimeFormatInfo
Imports System.Data.OleDb
Imports System.Resources
Imports System.IO.File
Imports System.IO.StreamWriter
Imports System.Data.SqlClient
Imports System.Drawing.Color
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'File
    Public Shared gb_FileConfigName As String = Application.UserAppDataPath & "\BDEProject127.ini"
    ''' <summary>
    ''' These are Shared, not Const, so any code can reassign them. Keep the two values different
    ''' from each other.
    ''' </summary>
    Public Shared OpenNoDatabase As Integer = 0
    Public Shared OpenSql As Integer = 1
    ''' <summary>
    ''' This holds Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Public Shared Erfassungstyp As String
    Friend Shared FileSerialNo As String = "AESK578.DAT"
    ''' <summary>
    ''' As a .NET standard numeric format, G5 keeps at most five significant digits. For example,
    ''' 1234 gives "1234" and 123456 gives "1.2346E+05".
    ''' </summary>
    Friend Shared FileSerialNoDigits As String = "G5"
    'Other Gloabels
    Public Shared Demo_Max As Integer = 12
    ' Sql
    Public Shared LoggingSoftwareStartStop As Boolean = True
    'F1-NUM4 Values are restored after being written to database
    Public Shared HoldValues_F1 As Boolean = False
    ''' <summary>
    ''' Each flag is Shared, so it holds one value for the whole process, not one per form.
    ''' </summary>
    Public Shared HoldValues_F2 As Boolean = False
    Public Shared HoldValues_F3 As Boolean = False
    Public Shared HoldValues_F4 As Boolean = False
    Public Shared HoldValues_F5 As Boolean = False
    Public Shared HoldValues_F6 As Boolean = False
    Public Shared HoldValues_DT1 As Boolean = False
    Public Shared HoldValues_DT2 As Boolean = False
    Public Shared HoldValues_NUM1 As Boolean = False
    Public Shared HoldValues_NUM2 As Boolean = False
    Public Shared HoldValues_NUM3 As Boolean = False
    Public Shared HoldValues_NUM4 As Boolean = False
    'SQL Connection
    Public Shared gbConnectionFileName As String = "SQLConnection.ini"

    ' Mapping Input/Output
    Public Shared SQLTable As String = "BDEData"
    ''' <summary>
    ''' These names pair one to one with the grid columns TimeStamp to NUM4 declared above. Change
    ''' both sides together.
    ''' </summary>
    Public Shared SQLFieldName_Date As String = "xDate"
    Public Shared SQLFieldname_User As String = "xUserId"
    Public Shared SQLFieldName_Typ As String = "xType"
    Public Shared SQLFieldName_MachineLocation As String = ""
    Public Shared SQLFieldname_F1 As String = "xJobId"
    Public Shared SQLFieldname_F2 As String = ""
    Public Shared SQLFieldname_F3 As String = "xOrderNo"
    Public Shared SQLFieldname_F4 As String = "xToDo"
    Public Shared SQLFieldname_F5 As String = "xInfo"
    Public Shared SQLFieldname_F6 As String = ""
    Public Shared SQLFieldname_DT1 As String = ""
    Public Shared SQLFieldname_DT2 As String = ""
    Public Shared SQLFieldname_NUM1 As String = ""
    Public Shared SQLFieldname_NUM2 As String = ""
    Public Shared SQLFieldname_NUM3 As String = ""
    Public Shared SQLFieldname_NUM4 As String = ""

    'Dataset
    Private Shared _TableInput1 As Object = "Table1"
    ''' <summary>
    ''' Shared initializers run in declaration order, so DataSet_DS1 and _TableInput1 must stay
    ''' above DataTable_DT1. Moved below it, either would still be Nothing when Tables.Add runs.
    ''' </summary>
    Public Shared DataSet_DS1 As New DataSet
    ''' <summary>
    ''' Because _TableInput1 is typed Object, the Add overload is picked at run time from the value
    ''' it holds, a String here, so the table is named "Table1". Being Shared, this one table is
    ''' common to every Form1 instance.
    ''' </summary>
    Public Shared DataTable_DT1 As DataTable = DataSet_DS1.Tables.Add(_TableInput1)
    'Erfassungstyp List
    Public Shared GBListeTaetigkeiten As New System.Collections.Specialized.StringCollection()

End Class
