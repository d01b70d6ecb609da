' STAND-IN for the Crystal Reports viewer control (see Engine.vb). It renders no pages: it shows
' the report's parameters and every table it was given in grids, one tab each, inside a PageView
' holding a TabControl as the real viewer does (Preview_Frm renames the first tab).
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private ReadOnly _pageView As New PageView
        Private _reportSource As Object

        Public Sub New()
            _pageView.Dock = System.Windows.Forms.DockStyle.Fill
            Controls.Add(_pageView)
        End Sub

        Public Property ActiveViewIndex As Integer = -1
        Public Property EnableDrillDown As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowCopyButton As Boolean = True
        Public Property ShowExportButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowLogo As Boolean = True
        Public Property ShowParameterPanelButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowTextSearchButton As Boolean = True
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.GroupTree

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(value As Object)
                _reportSource = value
                _pageView.Show(TryCast(value, ReportDocument))
            End Set
        End Property

        ''' <summary>
        ''' Zoom does nothing in this stub, whereas the real viewer changes the zoom level of the
        ''' displayed report pages.
        ''' </summary>
        Public Sub Zoom(zoomLevel As Integer)
        End Sub

        ''' <summary>The real viewer asks for a printer first; this one prints the report straight away.</summary>
        Public Sub PrintReport()
            Dim report As ReportDocument = TryCast(_reportSource, ReportDocument)
            If report IsNot Nothing Then report.PrintToPrinter(1, False, 0, 0)
        End Sub
    End Class

    Public Class PageView
        Inherits System.Windows.Forms.Panel

        Private ReadOnly _tabs As New System.Windows.Forms.TabControl With {.Dock = System.Windows.Forms.DockStyle.Fill}

        Public Sub New()
            Controls.Add(_tabs)
        End Sub

        Friend Overloads Sub Show(report As ReportDocument)
            _tabs.TabPages.Clear()
            If report Is Nothing Then Return
            For Each t As DataTable In report.Tables()
                If t.Rows.Count > 0 Then AddGrid(t.TableName, t)
            Next
            Dim parameters As New DataTable("Parameters")
            parameters.Columns.Add("Name")
            parameters.Columns.Add("Subreport")
            parameters.Columns.Add("Value")
            For Each p As ReportParameter In report.Parameters
                parameters.Rows.Add(p.Name, p.Subreport, Convert.ToString(p.Value))
            Next
            AddGrid("Parameters", parameters)
            _tabs.TabPages(0).Text = report.ReportName
        End Sub

        Private Sub AddGrid(title As String, table As DataTable)
            Dim page As New System.Windows.Forms.TabPage(title)
            Dim grid As New System.Windows.Forms.DataGridView With {
                .Dock = System.Windows.Forms.DockStyle.Fill, .ReadOnly = True,
                .AllowUserToAddRows = False, .DataSource = table}
            page.Controls.Add(grid)
            _tabs.TabPages.Add(page)
        End Sub
    End Class

End Namespace
