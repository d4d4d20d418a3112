Namespace My.Resources

    ''' <summary>
    ''' The program's images. The art is missing, so each one is a blank placeholder.
    ''' </summary>
    Friend Module Resources
        Friend ReadOnly Property DRARAVEL2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property logocaeb1 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property exit3 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property ayuda2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property add3 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property add2 As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property eraseicon As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property bar_graphp As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
        Friend ReadOnly Property Document As System.Drawing.Bitmap = New System.Drawing.Bitmap(16, 16)
    End Module
End Namespace
