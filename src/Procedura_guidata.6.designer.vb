Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxDip1InputScaleNew As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDip2InputScaleNew As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents DratefenGroupBoxDipSW4cfgcompletataZnew As EasyZ204.DratefenGroupBox
    Friend WithEvents PictureBoxAnalogOutputNew As System.Windows.Forms.PictureBox
    Friend WithEvents DratefenGroupBoxDipComunicazioneNewz204 As EasyZ204.DratefenGroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
End Class
