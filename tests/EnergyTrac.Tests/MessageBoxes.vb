Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Answers the message boxes that the code under test shows while it runs: each box, in order,
''' gets the next answer (Cancel once they run out), and its text is kept (Mono's message box
''' keeps it in the field msgbox_text of its form).
''' </summary>
Public Class MessageBoxes
    Public Shared Function Answer(action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible OrElse Not answered.Add(box) Then Continue For
                        texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.Cancel)
                        Exit For
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Clicks the named button of a shown form as the user would.</summary>
    Public Shared Sub Click(form As Form, name As String)
        DirectCast(form.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub
End Class
