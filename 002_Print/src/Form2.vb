''' <summary>
''' Serves as the preview window: Form1 sets its PrintPreviewControl1 to PrintDocument1 and shows
''' it, so it displays the same two pages.
''' </summary>
Public Class Form2

End Class
