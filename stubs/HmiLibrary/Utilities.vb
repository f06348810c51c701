' Replacement for the outside driver library: helpers that the forms call.
Imports MfgControl.AdvancedHMI.Drivers

Namespace AdvancedHMIDrivers
    Public NotInheritable Class Utilities
        ''' <summary>
        ''' Lets every driver among the form's components poll only while the form is visible.
        ''' </summary>
        Public Shared Sub StopComsOnHidden(components As IContainer, form As Form)
            For Each Driver In components.Components.OfType(Of IComComponent)()
                Driver.DisableSubscriptions = Not form.Visible
            Next
        End Sub
    End Class
End Namespace
