' Stand-in for DevExpress.LookAndFeel: the skin colour names the module uses, as plain colours.
Namespace DevExpress.LookAndFeel

    ''' <summary>
    ''' Each colour here is fixed; DevExpress resolves these names from the active skin, so there
    ''' they change with it.
    ''' </summary>
    Public Class DXSkinColors

        Public Class FillColors
            Public Shared ReadOnly Property Primary As Color = Color.FromArgb(0, 114, 198)
            Public Shared ReadOnly Property Danger As Color = Color.FromArgb(214, 57, 57)
            Public Shared ReadOnly Property Success As Color = Color.FromArgb(56, 153, 56)
            Public Shared ReadOnly Property Warning As Color = Color.FromArgb(255, 185, 0)
            Public Shared ReadOnly Property Question As Color = Color.FromArgb(0, 114, 198)
        End Class

        Public Class ForeColors
            Public Shared ReadOnly Property Critical As Color = Color.FromArgb(214, 57, 57)
            Public Shared ReadOnly Property Information As Color = Color.FromArgb(0, 114, 198)
            Public Shared ReadOnly Property Question As Color = Color.FromArgb(0, 114, 198)
            Public Shared ReadOnly Property Warning As Color = Color.FromArgb(212, 137, 0)
            Public Shared ReadOnly Property WindowText As Color = SystemColors.WindowText
            Public Shared ReadOnly Property DisabledText As Color = SystemColors.GrayText
        End Class

    End Class

End Namespace
