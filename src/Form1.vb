' Declares the controls and shared state of a Windows Forms window that uses DevComponents
' DotNetBar controls, as one part of the partial class Form1. The constructor runs
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base form. Shared fields hold printing input (source grid, header, user name, stream,
' font) and a connection string for every Form1 instance at once. Private fields keep layout and
' paging state.
Imports System.Collections.Specialized

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves any Handles-clause
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents TextBoxX_F6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label_F6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_F5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_F4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_F3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_F2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label_F1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_NUM4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_NUM3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_NUM2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_NUM1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInput_DT2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput_DT1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LB_NUM4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_NUM3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_NUM2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_NUM1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_DT2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LB_DT1 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' These are grid columns, not controls. Their names share the suffixes of the labels and
    ''' inputs above (F1 to F6, DT1 and DT2, NUM1 to NUM4).
    ''' </summary>
    Friend WithEvents TimeStamp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MachineLocation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUM1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUM2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUM3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUM4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelEx_Sql As DevComponents.DotNetBar.PanelEx
    Friend WithEvents RB_SqlConnection As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelDemo As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_DataFile As DevComponents.DotNetBar.LabelItem

    ''' <summary>
    ''' Shared means one value for all Form1 instances, reachable without an instance. A second form
    ''' setting these overwrites what the first set.
    ''' </summary>
    Public Shared DruckQuelleDGV As DataGridView
    Public Shared DruckHeader, DruckUserName As String
    ''' <summary>
    ''' Shared like the print fields above, so at most one stream and one font are held for
    ''' printing, whatever the number of open forms.
    ''' </summary>
    Public Shared streamToPrint As System.IO.StreamReader
    Public Shared printFont As Font

    ' Konfigurations-Datei     '' Achtung, in Clientvariable muss der Wert gleich sein

    Public Shared OpenMode As Integer

    '' True = bei neuem Eintrag wird der Wert aus dem letzen Eintrag übernommen

    '' SQL Connection

    Public Shared SQLConnectionstringNeu As String

    '' Definition der Spaltennamen
    '' Yes = Spalte wird geloggt   Name = Namen wie in der Datenbank = Spaltenname im DataGridView


    ' DateTime



    ''Dataset
    ''DataTable

    '' init

    Private oStringFormat As StringFormat
    ''' <summary>
    ''' Separate from oStringFormat, so text laid out for combo box cells can use other alignment or
    ''' trimming than the default format.
    ''' </summary>
    Private oStringFormatComboBox As StringFormat
    Private oButton As Button
    Private oCheckbox As CheckBox
    Private oComboBox As ComboBox
    ''' <summary>
    ''' Int16 caps these values at 32767. A total width or row position past that overflows rather
    ''' than wrapping quietly.
    ''' </summary>
    Private nTotalWidth As Int16
    Private nRowPos As Int16
    ''' <summary>
    ''' Starts as False, the Boolean default, until code sets it.
    ''' </summary>
    Private NewPage As Boolean
    Private nPageNo As Int16

    ''' <summary>
    ''' The attribute makes the debugger step over this constructor. Setup added after
    ''' InitializeComponent runs once the designer's setup has finished.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the designer created nothing needing the container. When
        ' disposing is False, the call comes from finalization, so managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base form releases its own resources even when there is no
        ' container to dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
