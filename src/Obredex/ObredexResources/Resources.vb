' Stands in for the ERP library's shared pictures (ObredexResources.My.Resources): each picture a blank bitmap made in code.
Namespace ObredexResources.My.Resources

    Public Module Resources

        ''' <summary>The "no picture" image: a light grey square.</summary>
        Public ReadOnly Property ResimYok As Bitmap
            Get
                Dim b As New Bitmap(64, 64)
                Using g = Graphics.FromImage(b)
                    g.Clear(Color.Gainsboro)
                End Using
                Return b
            End Get
        End Property

    End Module

End Namespace
