Module modHeader
    ' Header file
    ' 1. Global variable
    Public g_Tani As Integer ' Choosing the unit
    Public g_I As Integer ' Selecting the Type
    Public g_J As Integer ' Selecting the SubType

    Public g_Screen As Integer
    Public g_DriveType As Integer
    Public g_Mtype As Integer
    ''' <summary>
    ''' Page file name, relative to StartupPath, that frmExSub opens.
    ''' </summary>
    Public g_FileName As String

    Public Ans As Byte
End Module
