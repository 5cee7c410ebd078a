' A Windows Forms window: the constructor builds the controls, and the Dispose override tears them
' down in the order the Form base class expects. The fields are mostly controls held WithEvents,
' so methods that name them in Handles clauses get their events. The controls include tab pages,
' grids that each pair button columns with a text column, text boxes, link labels, a combo box and
' a date picker. Two more fields hold the folder of the running application and a SQL data adapter
' for the form's own use.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddPrescription
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the controls and assigns them to the fields below. Until it
    ''' returns, every control field is Nothing, so no code may touch a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component container
        ' throws, so the form's window handle and child controls are still released.
        Try
            ' disposing is False when the call comes from the finalizer, and then other managed
            ' objects must not be touched. components stays Nothing when the form has nothing that
            ' needs the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause on one of these fields receive its events. If
    ''' a field is later assigned a new object, those handlers move to the new object.
    ''' </summary>
    Friend WithEvents history1 As System.Windows.Forms.TabPage
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the five grids further down, dgvhistory holds four button columns and one text column.
    ''' </summary>
    Friend WithEvents dgvhistory As System.Windows.Forms.DataGridView
    Friend WithEvents txthistory As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A click on a button column raises the grid's CellContentClick event, not an event on the
    ''' column. The handler has to check e.ColumnIndex (and that e.RowIndex is not -1 for the
    ''' header) to tell which button was pressed.
    ''' </summary>
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Cancel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents history As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Prescription As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Complaint As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents examination As System.Windows.Forms.TabPage
    Friend WithEvents investigation As System.Windows.Forms.TabPage
    Friend WithEvents advice As System.Windows.Forms.TabPage
    Friend WithEvents diagnosis As System.Windows.Forms.TabPage
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' dgvcomplaint, dgvexam, dgvdiagnosis, dgvinvestigation and dgvadvice each repeat the layout
    ''' of four button columns plus one text column, each with its own text box field beside it.
    ''' </summary>
    Friend WithEvents dgvcomplaint As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn3 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn4 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtcomplaint As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvexam As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn5 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn7 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn8 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtexam As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvdiagnosis As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn9 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn10 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn11 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn12 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtdiagnosis As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvinvestigation As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn13 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn14 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn15 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn16 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtinvestigation As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvadvice As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewButtonColumn17 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn18 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn19 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn20 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtadvice As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Despite its prefix, txtduration is a ComboBox, so its value comes from Text or SelectedItem.
    ''' </summary>
    Friend WithEvents txtduration As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' dtp1.Value is a DateTime and carries a time part as well as the date.
    ''' </summary>
    Friend WithEvents dtp1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents txtpatientid As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Field initializers run at the start of the constructor, before InitializeComponent. The
    ''' value is the folder holding the application's assembly, not the current working directory.
    ''' </summary>
    Dim appPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' The adapter is created once per form instance with no commands set. A SelectCommand must be
    ''' assigned before Fill is called on it.
    ''' </summary>
    Dim daH As New SqlDataAdapter
End Class
