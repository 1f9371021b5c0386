''' <summary>
''' Shared picture state for a 132 by 64 image: a byte buffer, bitmaps, fonts and a warning form,
''' all used without an instance.
''' </summary>
Public Class PicDefine
    Public Const picWidth As Integer = 132
    Public Const picHeight As Integer = 64

    ''' <summary>
    ''' The bounds are inclusive, giving 8 rows of 132 bytes; 8 rows of 8 bits match picHeight's 64.
    ''' </summary>
    Public Shared PicData(7, picWidth - 1) As Byte
    Public Shared isLoadPicture As Boolean
    ''' <summary>
    ''' 图片buffer
    ''' </summary>
    Public Shared userPagePic As Bitmap
    Public Shared selectPic As Bitmap

    Public Shared Font1 As System.Drawing.Font
    Public Shared Font2 As System.Drawing.Font
    Public Shared Font3 As System.Drawing.Font
    Public Shared Font4 As System.Drawing.Font
    Public Shared Font5 As System.Drawing.Font
    Public Shared warnFrmShow As Boolean
    Public Shared warnFrm As Form
End Class
