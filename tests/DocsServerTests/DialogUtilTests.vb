Imports System.Threading
Imports System.Windows.Forms

Public Class DialogUtilTests

    <Fact>
    Public Sub Show_ReturnsTheDialogResultOfADialogOwnedByTheParent()
        Dim result As DialogResult
        Dim parent As Form = Nothing
        Dim owner As Form = Nothing
        ' Windows Forms runs the dialog on an STA thread of its own.
        Dim sta As New Thread(Sub()
                                  Using parentForm As New Form, dialog As New Form
                                      ' Once the dialog is showing, the handler records its owner
                                      ' and sets DialogResult, which closes a modal form and ends
                                      ' Show.
                                      AddHandler dialog.Shown, Sub()
                                                                   owner = dialog.Owner
                                                                   dialog.DialogResult = DialogResult.Yes
                                                               End Sub
                                      parent = parentForm
                                      result = DialogUtil.Show(dialog, parentForm)
                                  End Using
                              End Sub)
        ' The apartment state has to be set before the thread starts.
        sta.SetApartmentState(ApartmentState.STA)
        sta.Start()
        sta.Join()
        ' Join has waited for the thread to finish, so result and owner hold what it wrote.
        Assert.Equal(DialogResult.Yes, result)
        Assert.Same(parent, owner)
    End Sub

End Class
