' Replacement for the outside driver library: an address as the designer stores it in a resx file.

Namespace MfgControl.AdvancedHMI.Drivers
    <TypeConverter(GetType(PLCAddressItemConverter))>
    Public Class PLCAddressItem
        Public Sub New(PLCAddress As String)
            Me.PLCAddress = PLCAddress
        End Sub

        Public Property PLCAddress As String
    End Class

    ''' <summary>
    ''' Builds a PLCAddressItem from the plain address text that the resx entry holds.
    ''' </summary>
    Public Class PLCAddressItemConverter
        Inherits TypeConverter

        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is String Then Return New PLCAddressItem(CStr(value))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class
End Namespace
