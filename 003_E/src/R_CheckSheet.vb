Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Typed wrapper for the check-sheet layout R_CheckSheet.rpt, with one property per report section.
''' </summary>
Public Class R_CheckSheet
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setters discard their value, so the resource names stay fixed.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "R_CheckSheet.rpt"
        End Get
        Set(ByVal value As String)
            '何もしません
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set(ByVal value As Boolean)
            '何もしません
        End Set
    End Property

    ''' <summary>
    ''' This must match the namespace-qualified name of the embedded .rpt. Renaming the namespace or
    ''' the file without updating it breaks report loading.
    ''' </summary>
    Public Overrides Property FullResourceName() As String
        Get
            Return "E_施術カレンダー入力.R_CheckSheet.rpt"
        End Get
        Set(ByVal value As String)
            '何もしません
        End Set
    End Property

  '''<summary>
  '''ReportHeaderSection1 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property ReportHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' Sections are fetched by position. Adding, removing or reordering sections in the .rpt
      ' changes which section each property returns.
      Return Me.ReportDefinition.Sections(0)
    End Get
  End Property

  '''<summary>
  '''PageHeaderSection セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property PageHeaderSection() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(1)
    End Get
  End Property

  '''<summary>
  '''DetailSection1 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(2)
    End Get
  End Property

  '''<summary>
  '''DetailSection5 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection5() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(3)
    End Get
  End Property

  '''<summary>
  '''往療料 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property 往療料() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      ' The home-visit fee section is position 4; it is the only section with a domain name.
      Return Me.ReportDefinition.Sections(4)
    End Get
  End Property

  '''<summary>
  '''DetailSection4 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection4() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(5)
    End Get
  End Property

  '''<summary>
  '''DetailSection3 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection3() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(6)
    End Get
  End Property

  '''<summary>
  '''DetailSection2 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(7)
    End Get
  End Property

  '''<summary>
  '''ReportFooterSection1 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(8)
    End Get
  End Property

  '''<summary>
  '''PageFooterSection1 セクション。
  '''(読み取り専用)
  '''セクションの詳細については、Crystal Reports のマニュアルを参照してください。
  '''</summary>
  <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
  Public ReadOnly Property PageFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
    Get
      Return Me.ReportDefinition.Sections(9)
    End Get
  End Property
End Class

''' <summary>
''' Component form of the check sheet for viewers that use a cached report source.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")> _
Public Class CachedR_CheckSheet
    Inherits Component
    Implements ICachedReport
#Region " ICachedReport members "
    ''' <summary>
    ''' request is never read and the key is always Nothing, so every request yields the same key.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing

        Return key
    End Function

    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As New R_CheckSheet
        ' The new report takes this component's Site, so it sits in the same container.
        rpt.Site = Me.Site
        Return rpt
    End Function

#Region " ICachedReport Properties " 
    Private _isCacheable As Boolean = True                       ' Report can be cached. 
    ''' <summary>
    ''' Kept False to match the property note: logon info set in code must not be replaced by the
    ''' viewer's.
    ''' </summary>
    Private _shareDBLogonInfo As Boolean = False                 ' Don't share DBLogonInfo. 
    ''' <summary>
    ''' Used only when the viewer sets no timeout of its own.
    ''' </summary>
    Private _cacheTimeOut As TimeSpan = CachedReportConstants.DEFAULT_TIMEOUT ' Default timeout value

    '''<summary>
    ''' Indicates if the report is a candidate for report page-level caching.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return _isCacheable
        End Get
        Set(ByVal Value As Boolean)
            _isCacheable = Value
        End Set
    End Property

    '''<summary>
    ''' Indicates if the ReportDocument should share its ConnectionInfo with the 
    ''' ConnectionInfo at the viewer level.  
    ''' This should be false in the case where setting log on info for the report in code, 
    ''' otherwise it can be set to True in order to use Database Login setting at the viewer (if specified). 
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return _shareDBLogonInfo
        End Get
        Set(ByVal Value As Boolean)
            _shareDBLogonInfo = Value
        End Set
    End Property

    '''<summary>
    ''' Timeout value for the report page cache.  
    ''' If the viewer doesn't explicitly set a cache timeout, it will use this.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return _cacheTimeOut
        End Get
        Set(ByVal Value As TimeSpan)
            _cacheTimeOut = Value
        End Set
    End Property

#End Region
#End Region
End Class
