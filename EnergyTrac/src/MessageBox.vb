Imports DevExpress.Utils

''' <summary>
''' The program's own message box. Inside the project MessageBox.Show comes here instead of to the
''' Windows one: the same text, caption, buttons, icon and default button, in a dialog drawn in the
''' program's look, returning the button pressed. The nine-argument Show also asks for a value:
''' the box shows an entry field holding the default value, and the text typed there comes back
''' through value when OK or Yes is pressed; any other button gives back an empty value.
''' </summary>
Public Class MessageBox

    Private Const intMargin As Integer = 16

#Region " Show "
    Public Overloads Shared Function Show(ByVal text As String) As DialogResult
        Return Show(text, "", MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
    End Function

    Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
        Return Show(text, caption, MessageBoxButtons.OK, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
    End Function

    Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
        Return Show(text, caption, buttons, MessageBoxIcon.None, MessageBoxDefaultButton.Button1)
    End Function

    Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
        Return Show(text, caption, buttons, icon, MessageBoxDefaultButton.Button1)
    End Function

    Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
        Using frm As New MessageBox
            frm.Prepare(text, caption, buttons, icon, defaultButton, False, "")
            Return frm.ShowDialog()
        End Using
    End Function

    ''' <summary>
    ''' Asks for a value when showInput is True. The entry field starts with defaultValue, shown
    ''' in format when formatType is Numeric and the value is a number ("n0" shows 12 as "12").
    ''' </summary>
    Public Overloads Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal showInput As Boolean, ByRef value As String, ByVal formatType As FormatType, ByVal format As String, ByVal defaultValue As String) As DialogResult
        Dim result As DialogResult
        Using frm As New MessageBox
            If formatType = FormatType.Numeric And IsNumeric(defaultValue) And format <> "" Then defaultValue = CDec(defaultValue).ToString(format)
            frm.Prepare(text, caption, buttons, icon, MessageBoxDefaultButton.Button1, showInput, defaultValue)
            result = frm.ShowDialog()
            If showInput Then
                If result = DialogResult.OK Or result = DialogResult.Yes Then
                    value = frm.txtInput.Text
                Else
                    value = ""
                End If
            End If
        End Using
        Return result
    End Function
#End Region

#Region " Private Sub's and Function's "
    ''' <summary>
    ''' Fills the box: caption, icon, message, the entry field when asked for, and one button per
    ''' answer the buttons allow, right-aligned under the text, the default one taking Enter.
    ''' </summary>
    Private Sub Prepare(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton, ByVal showInput As Boolean, ByVal defaultValue As String)
        Dim arrResults() As DialogResult
        Dim arrButtons() As DevExpress.XtraEditors.SimpleButton = {btnButton1, btnButton2, btnButton3}
        Dim intTop As Integer
        Dim intLeft As Integer

        Me.Text = caption
        Select Case icon
            Case MessageBoxIcon.Error
                picIcon.Image = SystemIcons.Error.ToBitmap
            Case MessageBoxIcon.Warning
                picIcon.Image = SystemIcons.Warning.ToBitmap
            Case MessageBoxIcon.Information
                picIcon.Image = SystemIcons.Information.ToBitmap
            Case MessageBoxIcon.Question
                picIcon.Image = SystemIcons.Question.ToBitmap
        End Select
        picIcon.Visible = icon <> MessageBoxIcon.None
        lblMessage.Text = text
        intTop = Math.Max(lblMessage.Bottom, picIcon.Bottom) + intMargin

        txtInput.Visible = showInput
        If showInput Then
            txtInput.Text = defaultValue
            txtInput.Top = intTop
            intTop = txtInput.Bottom + intMargin
        End If

        Select Case buttons
            Case MessageBoxButtons.OKCancel
                arrResults = New DialogResult() {DialogResult.OK, DialogResult.Cancel}
            Case MessageBoxButtons.YesNo
                arrResults = New DialogResult() {DialogResult.Yes, DialogResult.No}
            Case MessageBoxButtons.YesNoCancel
                arrResults = New DialogResult() {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
            Case MessageBoxButtons.RetryCancel
                arrResults = New DialogResult() {DialogResult.Retry, DialogResult.Cancel}
            Case MessageBoxButtons.AbortRetryIgnore
                arrResults = New DialogResult() {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
            Case Else
                arrResults = New DialogResult() {DialogResult.OK}
        End Select

        intLeft = Me.ClientSize.Width - intMargin - arrResults.Length * (btnButton1.Width + 8) + 8
        For i As Integer = 0 To arrButtons.Length - 1
            arrButtons(i).Visible = i < arrResults.Length
            If i < arrResults.Length Then
                arrButtons(i).Text = arrResults(i).ToString
                arrButtons(i).DialogResult = arrResults(i)
                arrButtons(i).Location = New Point(intLeft + i * (btnButton1.Width + 8), intTop)
            End If
        Next
        Me.ClientSize = New Size(Me.ClientSize.Width, intTop + btnButton1.Height + intMargin)

        ' The default button takes Enter; Esc answers Cancel (or No, or the only button).
        Dim intDefault As Integer = Math.Min(arrResults.Length - 1, If(defaultButton = MessageBoxDefaultButton.Button3, 2, If(defaultButton = MessageBoxDefaultButton.Button2, 1, 0)))
        Me.AcceptButton = arrButtons(intDefault)
        Me.CancelButton = arrButtons(arrResults.Length - 1)
        If showInput Then Me.ActiveControl = txtInput Else Me.ActiveControl = arrButtons(intDefault)
    End Sub
#End Region

End Class
