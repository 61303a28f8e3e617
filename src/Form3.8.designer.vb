Partial Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel69 As Panel
    Friend WithEvents Panel_General As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel25 As Panel
    Friend WithEvents Panel52 As Panel
    Friend WithEvents Panel53 As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents MaterialCheckBox9 As MaterialSkin.Controls.MaterialCheckBox
    Friend WithEvents BottomButton_Colours As Panel
    Friend WithEvents BottomLabel_Colours As Label
    Friend WithEvents BottomButton_Palettes As Panel
    Friend WithEvents BottomLabel_Palettes As Label
    Friend WithEvents BottomButton_More As Panel
    Friend WithEvents ButtonSelector As Panel
    Friend WithEvents BottomLabel_More As Label
    Friend WithEvents Panel_COLOURS As Panel
    Friend WithEvents PC7_Panel As PictureBox
    Friend WithEvents PC6_Panel As PictureBox
    Friend WithEvents PC5_Panel As PictureBox
    Friend WithEvents PC4_Panel As PictureBox
    Friend WithEvents PC3_Panel As PictureBox
    Friend WithEvents PC2_Panel As PictureBox
    Friend WithEvents PC1_Panel As PictureBox
    Friend WithEvents CODE_HEX As Label
    Friend WithEvents SelectedColour As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents RC7_Panel As PictureBox
    Friend WithEvents RC6_Panel As PictureBox
    Friend WithEvents RC5_Panel As PictureBox
    Friend WithEvents RC4_Panel As PictureBox
    Friend WithEvents RC3_Panel As PictureBox
    Friend WithEvents RC2_Panel As PictureBox
    Friend WithEvents RC1_Panel As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox43 As PictureBox
    Friend WithEvents PictureBox42 As PictureBox
    Friend WithEvents CODE_RGB As Label
    Friend WithEvents PictureBox45 As PictureBox
    Friend WithEvents PictureBox44 As PictureBox
    Friend WithEvents Dropper As PictureBox
End Class
