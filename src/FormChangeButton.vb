''' <summary>
''' A button that opens another form: a click raises Click, then shows FormToOpen's default
''' instance and hides the form that holds the button, if any.
''' </summary>
Public Class FormChangeButton
    Inherits Button

    Public Property ComComponent As Drivers.IComComponent
    Public Property FormToOpen As Type
    Public Property KeypadWidth As Integer
    Public Property Passcode As String
    Public Property PasswordChar As Boolean
    Public Property PLCAddressVisible As String

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        ' The default instance (My.Forms) is the one the project's code names, such as Page2.
        Dim FormToShow = CType(My.Forms.GetType().GetProperty(FormToOpen.Name).GetValue(My.Forms), Form)
        Dim Holder = FindForm()
        FormToShow.Show()
        If Holder IsNot Nothing Then Holder.Hide()
    End Sub
End Class
