''' <summary>
''' A form that lays out the five reputation bitmaps as auto-sized picture boxes in one horizontal
''' row.
''' </summary>
Public Class Form1
    Inherits Form

    Public Sub New()
        For Each image As Bitmap In {My.Resources.Resource1.reputation_off, My.Resources.Resource1.reputation_neg, My.Resources.Resource1.reputation_balance, My.Resources.Resource1.reputation_pos, My.Resources.Resource1.reputation_highpos}
            ' Count is read before Add, so the boxes sit at Left 0, 20, 40, 60 and 80.
            Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize, .Left = Controls.Count * 20})
        Next
    End Sub
End Class
