' Windows Forms form whose constructor builds its controls via InitializeComponent and whose
' Dispose releases the designer components before the base form; the fields hold state for other
' partial-class code.
Partial Public Class 日計表
    Inherits System.Windows.Forms.Form

#Region "変数"
    Private z行数 As Integer = 15
    Private データ表示FLG As Integer = 0
    Private G_保険 As Decimal = 0
    Private G_保険外 As Decimal = 0
    Private G_合計金額 As Decimal = 0
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 90 entries, indexes 0 through 89.
    ''' </summary>
    Private Mデータ(89) As MyResult
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
