' Answers the MsgBox prompts the form opens, from a WinForms Timer on the test's thread, clicking the
' given buttons in turn (OK once they run out) and recording each prompt's text.
Imports System.Reflection

Friend Class MsgBoxAnswerer
    Implements IDisposable

    Private ReadOnly m_timer As New Timer With {.Interval = 50}
    Private ReadOnly m_answers As Queue(Of String)
    Private m_answered As Form
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(ByVal ParamArray answers() As String)
        m_answers = New Queue(Of String)(answers)
        AddHandler m_timer.Tick, AddressOf OnTick
        m_timer.Start()
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible)
        If box Is Nothing OrElse box Is m_answered Then Return
        m_answered = box
        Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
        Dim answer As String = If(m_answers.Count > 0, m_answers.Dequeue(), "OK")
        box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Dispose()
    End Sub
End Class
