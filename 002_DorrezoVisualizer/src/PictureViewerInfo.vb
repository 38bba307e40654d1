''' <summary>
''' Carries an image and an error-message string together in one serializable object; both are plain
''' pass-through properties that start as Nothing.
''' </summary>
<Serializable()> _
Public Class PictureViewerInfo
    Private _img As System.Drawing.Image
    Private _errorMessage As String

    Public Property PicImage() As System.Drawing.Image
        Get
            Return _img
        End Get
        Set(ByVal value As System.Drawing.Image)
            _img = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here ties ErrorMessage to PicImage, so either, both or neither may be set.
    ''' </summary>
    Public Property ErrorMessage() As String
        Get
            Return _errorMessage
        End Get
        Set(ByVal value As String)
            _errorMessage = value
        End Set
    End Property
End Class
