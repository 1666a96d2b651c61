''' <summary>
''' Answers, from the test itself, the boxes that the program opens while it is in use: each
''' message box is noted as "title: text" and closed with OK; each input box is noted the same way,
''' given the next of the answers and closed with OK; a Save As dialog is given the next answer as
''' its file name and saved.
''' </summary>
Public NotInheritable Class Dialogs
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As Queue(Of String)
    Private WithEvents ticker As New Timer With {.Interval = 20}

    Public Sub New(ByVal ParamArray answers() As String)
        Me.answers = New Queue(Of String)(answers)
        ticker.Start()
    End Sub

    Private Sub ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ticker.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not box.Modal OrElse Not box.Visible Then Continue For
            Dim entry As TextBox = box.Controls.OfType(Of TextBox)().FirstOrDefault()
            Dim fileName As ComboBox = box.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If fileName IsNot Nothing Then
                fileName.Text = answers.Dequeue()
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                Continue For
            ElseIf entry IsNot Nothing Then
                Shown.Add(box.Text & ": " & box.Controls.OfType(Of Label)().First().Text)
                entry.Text = answers.Dequeue()
            Else
                Shown.Add(box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            End If
            box.DialogResult = DialogResult.OK
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub
End Class
