Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two fields are Private, unlike the Friend ones, so only code inside Form1 can reach
    ''' them. Other classes in the assembly can use the Friend controls directly.
    ''' </summary>
    Private WithEvents imageList1 As System.Windows.Forms.ImageList
    Private WithEvents LWSonCalisilanDsy As System.Windows.Forms.ListView
End Class
