''' <summary>
''' Image viewer. Form1 shows it through the default instance when an image is chosen in the
''' folder's file list, then sets the picture and the title to the file's name.
''' </summary>
Public Class Form2
End Class
