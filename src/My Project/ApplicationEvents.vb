Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Mono's GDI text rendering sizes an AutoSize label that has a 3D border too small and clips
        ''' its whole text, which hides the values on the editing windows, so text is drawn the
        ''' compatible (GDI+) way.
        ''' </summary>
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering As Boolean
            Get
                Return True
            End Get
        End Property

    End Class

End Namespace
