' Started by the Off test: runs the program through My.Application, then clicks Activate and Off
' on its main window. End exits with 0; 1 means the program ended some other way.
Module OffChild
    Function Main() As Integer
        AddHandler Application.Idle, AddressOf ClickActivateAndOff
        GetType(Acceuil).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Return 1
    End Function

    Private Sub ClickActivateAndOff(ByVal sender As Object, ByVal e As EventArgs)
        Dim f = Application.OpenForms("Acceuil")
        If f Is Nothing Then Return
        CType(f.Controls("btOn"), Button).PerformClick()
        CType(f.Controls("btOff"), Button).PerformClick()
    End Sub
End Module
