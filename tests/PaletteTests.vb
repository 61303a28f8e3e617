''' <summary>
''' Clicks Form3's Material palette controls and checks the hue shown and what each label copies. A
''' hue picker sets the title in Label55 and swatches such as MC500. The HEX and RGB labels copy a
''' swatch's colour, and CopyHEXSign decides whether the hex keeps its sign.
''' </summary>
Public Class PaletteTests

    <Fact>
    Sub HuePickersShowTheirHueAndTitle()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   Ui.Click(form3.PictureBox8)
                   Assert.Equal("Red", form3.Label55.Text)
                   Assert.Equal(Color.FromArgb(244, 67, 54), form3.MC500.BackColor)
                   Ui.Click(form3.PictureBox28)
                   Assert.Equal("Blue Grey", form3.Label55.Text)
                   Ui.Click(form3.PictureBox13)
                   Assert.Equal("Deep Purple", form3.Label55.Text)
               End Sub)
    End Sub

    <Fact>
    Sub SwatchLabelsCopyTheirHexAndRgb()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   Ui.Click(form3.PictureBox8)
                   ' Red's 500 swatch is 244, 67, 54, which copies as #F44336.
                   Ui.Click(form3.MC500HEX)
                   Assert.Equal("#F44336", Clipboard.GetText())
                   MySettings.Default.CopyHEXSign = False
                   Ui.Click(form3.MC500HEX)
                   Assert.Equal("F44336", Clipboard.GetText())
                   Ui.Click(form3.MC500RGB)
                   Assert.Equal("244, 67, 54", Clipboard.GetText())
                   MySettings.Default.Reset()
               End Sub)
    End Sub

    <Fact>
    Sub AppleLabelsCopyTheirPanelsColourAsTheirTextSays()
        Ui.Run(Sub()
                   Dim form3 = Ui.Started().Form3
                   ' The expected text is built from Panel10's own colour, so the test holds
                   ' whatever colour the panel has.
                   Dim colour As Color = form3.Panel10.BackColor
                   Ui.Click(form3.Label86)
                   Assert.Equal("#" & colour.R.ToString("X2") & colour.G.ToString("X2") & colour.B.ToString("X2"), Clipboard.GetText())
                   Ui.Click(form3.Label84)
                   Assert.Equal(colour.R & ", " & colour.G & ", " & colour.B, Clipboard.GetText())
               End Sub)
    End Sub
End Class
