Imports System.IO
Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' While alive, answers from a timer the modal windows the code opens (MessageBox.Show is modal):
''' a message box gets the next of the given answers, else Yes when it has a Yes button, else OK, and
''' is recorded as "caption|text"; a report preview is recorded (what it was given) and closed, after
''' a click on its 印刷 button when PrintFromPreview is set; a search dialog (…Dialog) gets the row
''' holding the next of Picks double-clicked; any other modal form is handed once to OnForm (which
''' must close it), or closed.
''' </summary>
Friend Class Answerer
    Implements IDisposable
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Reports As New List(Of ReportShot)
    Public ReadOnly Picks As New Queue(Of String)
    Public PrintFromPreview As Boolean
    Public OnForm As Action(Of Form)
    Private ReadOnly answers As Queue(Of DialogResult)
    Private ReadOnly handled As New HashSet(Of Form)
    Private misses As Integer
    Private WithEvents timer As New Timer() With {.Interval = 50}

    Public Sub New(ParamArray replies() As DialogResult)
        answers = New Queue(Of DialogResult)(replies)
        timer.Start()
    End Sub

    Public ReadOnly Property Captions As List(Of String)
        Get
            Return Messages.Select(Function(m) m.Split("|"c)(0)).ToList()
        End Get
    End Property

    Public ReadOnly Property Texts As List(Of String)
        Get
            Return Messages.Select(Function(m) m.Substring(m.IndexOf("|"c) + 1)).ToList()
        End Get
    End Property

    Private Sub Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible).ToList()
            Dim name As String = f.GetType().Name
            If name = "MessageBoxForm" Then
                If f.DialogResult <> DialogResult.None Then Continue For
                Messages.Add(f.Text & "|" & CStr(Member(f, "msgbox_text")))
                Dim buttons = CType(Member(f, "msgbox_buttons"), MessageBoxButtons)
                Dim fallback = If(buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), fallback)
            ElseIf name = "Preview_Frm" AndAlso handled.Add(f) Then
                Reports.Add(New ReportShot(CType(CObj(Member(f, "CrystalReportViewer")).ReportSource, ReportDocument)))
                If Not PrintFromPreview Then
                    f.DialogResult = DialogResult.Cancel
                    Continue For
                End If
                ' clicked from the preview's own loop, so that this timer answers the question it asks
                f.BeginInvoke(Sub()
                                  Try
                                      CType(Member(f, "Btn_印刷"), Button).PerformClick()
                                  Catch ex As Exception       ' e.g. no printer: recorded, not left to the loop
                                      Messages.Add(ex.GetType().Name)
                                  End Try
                                  f.DialogResult = DialogResult.Cancel
                              End Sub)
            ElseIf Picks.Count > 0 AndAlso name.EndsWith("Dialog") Then
                Pick(f)
            ElseIf f.Modal AndAlso handled.Add(f) Then
                ' posted, so that the message boxes it opens are answered by later ticks
                f.BeginInvoke(If(OnForm, Sub(x As Form) x.Close()), f)
            End If
        Next
    End Sub

    Private Sub Pick(f As Form)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim grid = CType(Member(f, "DataGridView"), DataGridView)
        Dim row = grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) Convert.ToString(c.Value) = Picks.Peek()))
        If row IsNot Nothing Then
            misses = 0
            Picks.Dequeue()
            grid.CurrentCell = row.Cells(0)
            f.GetType().GetMethod("DataGridView_CellDoubleClick", flags).Invoke(f, {grid, New DataGridViewCellEventArgs(0, row.Index)})
            Return
        End If
        ' The dialog shows itself before its list is filled; a list filled only on a search gets the
        ' pick typed into the search box of its first column.
        misses += 1
        Dim search = f.GetType().GetMethod("リスト表示", flags)
        If misses = 5 AndAlso search IsNot Nothing Then
            CType(Member(f, "Sch_" & grid.Columns(0).Name), TextBox).Text = Picks.Peek()
            search.Invoke(f, Nothing)
        ElseIf misses > 20 Then
            f.DialogResult = DialogResult.Cancel
            misses = 0
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>What a report preview was given: file, parameters ("name" or "name/subreport") and tables.</summary>
Friend Class ReportShot
    Public ReadOnly Document As ReportDocument
    Public ReadOnly FileName As String
    Public ReadOnly Params As New Dictionary(Of String, Object)
    Public ReadOnly Tables As New Dictionary(Of String, DataTable)
    Public Sub New(r As ReportDocument)
        Document = r
        FileName = Path.GetFileName(r.FileName.Replace("\", "/"))
        For Each p In r.Parameters
            Params(p.Name & If(p.Subreport = "", "", "/" & p.Subreport)) = p.Value
        Next
        For Each t In r.Tables()
            Tables(t.TableName) = t.Copy()
        Next
    End Sub
End Class

''' <summary>A user's actions on controls, and the message loop let run.</summary>
Friend Module UserActions
    Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Raises a control's event as the user's action would: Raise(c, "OnClick", EventArgs.Empty).</summary>
    Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    ''' <summary>A click: a toggle flips (where it does so itself) and Click is raised.</summary>
    Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>The form shown, with the messages its showing posted handled.</summary>
    Function Shown(Of T As Form)(f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Sub KeyDown(c As Control, key As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>A member by name, whatever its access (the designers declare controls Friend or Public).</summary>
    Function Member(o As Object, name As String) As Object
        Dim flags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim prop = o.GetType().GetProperty(name, flags)
        Return If(prop IsNot Nothing, prop.GetValue(o), o.GetType().GetField(name, flags).GetValue(o))
    End Function
End Module
