' Stand-in for Crystal Reports, written for this project: CrystalDecisions.Windows.Forms, the report
' viewer control the program's forms place (crv). It shows the report given in ReportSource as a
' plain, read-only page (see PlainPage.vb) in a text box named "txtpage", redraws it when the report
' is given new data or parameter values, and PrintReport prints that page.

Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
    End Enum

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly _page As Global.System.Windows.Forms.TextBox
        Private _reportSource As Object
        Private _report As ReportDocument

        Public Sub New()
            _page = New Global.System.Windows.Forms.TextBox()
            _page.Name = "txtpage"
            _page.Multiline = True
            _page.ReadOnly = True
            _page.WordWrap = False
            _page.ScrollBars = Global.System.Windows.Forms.ScrollBars.Both
            _page.Dock = Global.System.Windows.Forms.DockStyle.Fill
            _page.BackColor = Color.White
            _page.Font = New Font(FontFamily.GenericMonospace, 9.0F)
            Controls.Add(_page)
        End Sub

        ' Settings the forms' designers give; kept, the plain viewer has no toolbar or panels.
        Public Property ActiveViewIndex As Integer = -1
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowLogo As Boolean = True
        Public Property ShowParameterPanelButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.None

        ''' <summary>The report shown (a ReportDocument); anything else shows an empty page.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                If _report IsNot Nothing Then RemoveHandler _report.Changed, AddressOf ReportChanged
                _reportSource = value
                _report = TryCast(value, ReportDocument)
                If _report IsNot Nothing Then AddHandler _report.Changed, AddressOf ReportChanged
                ShowPage()
            End Set
        End Property

        ''' <summary>Prints the page shown; does nothing while no report is shown.</summary>
        Public Sub PrintReport()
            If _report IsNot Nothing Then PlainPage.Print(_report)
        End Sub

        Private Sub ReportChanged(sender As Object, e As EventArgs)
            If Not IsDisposed Then ShowPage()
        End Sub

        Private Sub ShowPage()
            _page.Text = If(_report Is Nothing, "", PlainPage.Text(_report))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _report IsNot Nothing Then
                RemoveHandler _report.Changed, AddressOf ReportChanged
                _report = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
