''' <summary>
''' Captures the primary screen and paints two panels with the average colour of a vertical band at
''' its left and right edges. ColoreFascia does the averaging and reads band width, sampling steps
''' and margins from My.Settings, which the load handler shows in a property grid. Info disables
''' this form while the info form is shown.
''' </summary>
Public Class FRM_CatturaPixel

    Private Sub FRM_CatturaPixel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PG_Impostazioni.SelectedObject = My.Settings
    End Sub

    Private Sub BTN_Cattura_Click(sender As Object, e As EventArgs) Handles BTN_Cattura.Click
        Dim schermo As Rectangle = Screen.PrimaryScreen.Bounds
        Using immagine As New Bitmap(schermo.Width, schermo.Height)
            Using grafica As Graphics = Graphics.FromImage(immagine)
                grafica.CopyFromScreen(schermo.Location, Point.Empty, schermo.Size)
            End Using
            PNL_Sinistra.BackColor = ColoreFascia(immagine, 0)
            ' The right band starts LarghezzaFasce columns before the edge, so a width of 1920 and
            ' a band of 10 give columns 1910 to 1919.
            PNL_Destra.BackColor = ColoreFascia(immagine, immagine.Width - My.Settings.LarghezzaFasce)
        End Using
    End Sub

    ' Colore medio della fascia che comincia alla colonna inizio, letto ai salti e tra gli offset delle impostazioni.
    Friend Function ColoreFascia(ByVal immagine As Bitmap, ByVal inizio As Integer) As Color
        Dim rosso, verde, blu, letti As Long
        ' Math.Max turns a zero or negative step setting into 1, so the loop always advances.
        For x As Integer = inizio To inizio + My.Settings.LarghezzaFasce - 1 Step Math.Max(1, My.Settings.SaltoOrizzontale)
            For y As Integer = My.Settings.OffsetSopra To immagine.Height - 1 - My.Settings.OffsetSotto Step Math.Max(1, My.Settings.SaltoVerticale)
                If x >= 0 AndAlso x < immagine.Width AndAlso y >= 0 AndAlso y < immagine.Height Then
                    Dim pixel As Color = immagine.GetPixel(x, y)
                    rosso += pixel.R : verde += pixel.G : blu += pixel.B : letti += 1
                End If
            Next
        Next
        ' When no pixel is read, as with a band starting past the right edge, black is returned
        ' instead of dividing by zero.
        If letti = 0 Then Return Color.Black
        Return Color.FromArgb(CInt(rosso \ letti), CInt(verde \ letti), CInt(blu \ letti))
    End Function

    Private Sub BTN_Info_Click(sender As Object, e As EventArgs) Handles BTN_Info.Click
        Me.Enabled = False
        FRM_Info.Show()
    End Sub
End Class
