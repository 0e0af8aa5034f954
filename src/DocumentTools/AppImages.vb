Namespace DocumentTools
''' <summary>
''' Pictures that the designer takes from code rather than from the form's resources. The art
''' is missing, so each one is a blank placeholder.
''' </summary>
Module AppImages
    ''' <summary>
    ''' The Open Target button's picture: a blank 32 by 32 image, the toolbar's image size.
    ''' </summary>
    ReadOnly Property OpenTargetImage As System.Drawing.Image
        Get
            Return New System.Drawing.Bitmap(32, 32)
        End Get
    End Property
End Module
End Namespace
