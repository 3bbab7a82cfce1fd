''' <summary>
''' Checks ColoreFascia on a synthetic bitmap with known colour regions under several settings, and
''' checks that Info disables the main form until the info form closes.
''' </summary>
Public Class FRM_CatturaPixelTest

    <Fact>
    Public Sub ColoreFascia_MediaTraSaltiEOffset()
        Dim impostazioni = Cattura_Pixel.My.MySettings.Default
        ' The 40x20 bitmap is red, blue in columns 20 to 39, and lime in rows 0 to 4 across its
        ' whole width.
        Dim immagine As New Bitmap(40, 20)
        Using grafica As Graphics = Graphics.FromImage(immagine)
            grafica.Clear(Color.Red)
            grafica.FillRectangle(Brushes.Blue, 20, 0, 20, 20)
            grafica.FillRectangle(Brushes.Lime, 0, 0, 40, 5)
        End Using
        Dim finestra As New FRM_CatturaPixel()
        Try
            impostazioni.LarghezzaFasce = 10
            ' A zero step is read as 1, so all ten columns are sampled.
            impostazioni.SaltoOrizzontale = 0
            impostazioni.SaltoVerticale = 3
            impostazioni.OffsetSopra = 5
            Assert.Equal(Color.Red.ToArgb(), finestra.ColoreFascia(immagine, 0).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), finestra.ColoreFascia(immagine, 30).ToArgb())
            impostazioni.OffsetSopra = 0
            ' Rows 0, 3, … 18 are sampled, and 2 of those 7 are lime, so red is 255*5\7 = 182 and
            ' green is 255*2\7 = 72.
            Assert.Equal(Color.FromArgb(255 * 5 \ 7, 255 * 2 \ 7, 0).ToArgb(), finestra.ColoreFascia(immagine, 0).ToArgb())
            Assert.Equal(Color.Black, finestra.ColoreFascia(immagine, 40))
            impostazioni.OffsetSopra = 10
            impostazioni.OffsetSotto = 10
            ' Rows would run from 10 down to 9, so nothing is read and black comes back.
            Assert.Equal(Color.Black, finestra.ColoreFascia(immagine, 0))
        Finally
            ' Reload discards the changes to the shared settings.
            impostazioni.Reload()
            finestra.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Info_DisabilitaLaFinestraFinoAllaChiusura()
        Dim finestra = Cattura_Pixel.My.MyProject.Forms.FRM_CatturaPixel
        finestra.Show()
        finestra.BTN_Info.PerformClick()
        Dim info = Cattura_Pixel.My.MyProject.Forms.FRM_Info
        Assert.False(finestra.Enabled)
        Assert.True(info.Visible)
        Assert.StartsWith("Cattura Pixel", info.TextBox1.Text)
        info.Close()
        Assert.True(finestra.Enabled)
        finestra.Close()
    End Sub
End Class
