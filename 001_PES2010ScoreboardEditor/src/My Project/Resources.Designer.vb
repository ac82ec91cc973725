'The project's resources. ABCD, the help picture of points A-D, is a blank placeholder image
'(Resources\ABCD.png) until the real picture takes its place.
Namespace My.Resources

    Friend Module Resources

        Friend ReadOnly Property ABCD() As System.Drawing.Bitmap
            Get
                Return New System.Drawing.Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("ABCD.png"))
            End Get
        End Property

    End Module

End Namespace
