' Replacement for the outside control library: what a BasicButton writes when it is used.

Namespace MfgControl.AdvancedHMI.Controls
    Public Enum OutputType
        ''' <summary>Writes 1 while pressed and 0 when released.</summary>
        MomentarySet
        ''' <summary>Writes the opposite of the bit's present value.</summary>
        Toggle
    End Enum
End Namespace
