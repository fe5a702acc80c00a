''' <summary>
''' Wraps modal dialogs and message boxes so they share the "DocsTools" caption and the
''' application's windows are redrawn once they close. Show picks an owner window when none is given
''' and redraws that owner. The message helpers and ShowDialog call Repaint afterwards to update the
''' active form. ShowWarningYesNo reduces the answer to a Boolean, while the other helpers pass the
''' MsgBoxResult straight back.
''' </summary>
Public Class DialogUtil
    ' メインのタイトル
    Public Const Title = "DocsTools"

    '****************************************************************************************************************
    ' ダイアログ表示
    '****************************************************************************************************************
    Public Shared Function Show(ByVal dialog As Form) As DialogResult
        Return Show(dialog, Nothing)
    End Function

    Public Shared Function Show(ByVal dialog As Form, ByVal parent As Control) As DialogResult
        ' With no owner given, the first form in Application.OpenForms becomes the owner. If no
        ' form is open, parent stays Nothing and the dialog is shown without an owner.
        If parent Is Nothing AndAlso Application.OpenForms.Count > 0 Then
            parent = Application.OpenForms.Item(0)
        End If
        Dim result As DialogResult = dialog.ShowDialog(parent)
        ' Redraws the owner at once, so areas the closed dialog covered are repainted before the
        ' caller continues. This is skipped when there was no owner.
        If parent IsNot Nothing Then
            parent.Update()
        End If

        Return result
    End Function

    Public Shared Function Show(ByVal dialog As CommonDialog) As DialogResult
        Return Show(dialog, Nothing)
    End Function

    Public Shared Function Show(ByVal dialog As CommonDialog, ByVal parent As Control) As DialogResult
        ' Uses the same owner choice as the Form overload, applied here to common dialogs such as
        ' the file or colour pickers.
        If parent Is Nothing AndAlso Application.OpenForms.Count > 0 Then
            parent = Application.OpenForms.Item(0)
        End If
        Dim result As DialogResult = dialog.ShowDialog(parent)
        If parent IsNot Nothing Then
            parent.Update()
        End If

        Return result
    End Function

    '****************************************************************************************************************
    ' エラーダイアログ表示
    '****************************************************************************************************************
    Public Shared Function ShowError(ByVal text As String) As MsgBoxResult
        Dim result As MsgBoxResult = MsgBox(text, MsgBoxStyle.Critical, Title)
        Repaint()
        Return result
    End Function

    Public Shared Function ShowWarningOK(ByVal text As String) As MsgBoxResult
        Dim result As MsgBoxResult = MsgBox(text, MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, Title)
        Repaint()
        Return result
    End Function

    Public Shared Function ShowWarningYesNo(ByVal text As String) As Boolean
        Dim result As Boolean
        ' DefaultButton2 makes No the preselected answer, so pressing Enter declines. Any answer
        ' other than Yes returns False.
        If MsgBox(text, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.DefaultButton2, Title) = MsgBoxResult.Yes Then
            result = True
        Else
            result = False
        End If
        Repaint()
        Return result
    End Function
    '****************************************************************************************************************
    ' インフォメーションダイアログ表示
    '****************************************************************************************************************
    Public Shared Function ShowInfo(ByVal text As String) As MsgBoxResult
        Dim result As MsgBoxResult = MsgBox(text, MsgBoxStyle.Information, Title)
        Repaint()
        Return result
    End Function

    '****************************************************************************************************************
    ' ??ダイアログ表示
    '****************************************************************************************************************
    Public Shared Function ShowQuestionYesNo(ByVal text As String) As MsgBoxResult
        Dim result As MsgBoxResult = MsgBox(text, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Title)
        Repaint()
        Return result
    End Function

    Public Shared Function ShowQuestionYesNoCancel(ByVal text As String) As MsgBoxResult
        ' Cancel is a third possible result, so callers have to handle Yes, No and Cancel
        ' separately.
        Dim result As MsgBoxResult = MsgBox(text, MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, Title)
        Repaint()
        Return result
    End Function

    '****************************************************************************************************************
    ' フォーム、コントロール再描画
    '****************************************************************************************************************
    Public Shared Sub Repaint()
        ' Form.ActiveForm is Nothing when no form of this application has focus, and in that case
        ' nothing is redrawn.
        If Form.ActiveForm IsNot Nothing Then
            Form.ActiveForm.Update()
        End If
    End Sub

    '****************************************************************************************************************
    ' ダイアログ表示
    '****************************************************************************************************************
    Public Shared Function ShowDialog(ByVal form As Form) As DialogResult
        ' Unlike Show, no owner is passed, so ShowDialog takes the currently active window as the
        ' owner. Only the active form is redrawn afterwards.
        Dim result As DialogResult = form.ShowDialog()
        Repaint()
        Return result
    End Function

    Public Shared Function ShowDialog(ByVal form As CommonDialog) As DialogResult
        Dim result As DialogResult = form.ShowDialog()
        Repaint()
        Return result
    End Function

End Class
