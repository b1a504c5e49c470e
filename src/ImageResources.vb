' The program's button and dialog art. The pictures themselves are missing, so each gives a
' blank placeholder bitmap.
Friend Module ImageResources
    Private Function Blank() As Bitmap
        Return New Bitmap(16, 16)
    End Function

    Public Function Bitmap34() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap35() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap36() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap37() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap39() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap43() As Bitmap
        Return Blank()
    End Function

    Public Function Bitmap74() As Bitmap
        Return Blank()
    End Function
End Module
