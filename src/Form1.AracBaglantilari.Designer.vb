Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents IPAdresiGörLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents WnBellekTanılaLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents VerimizleLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SesKarıştLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents SesLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents BileşenHizmLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents EkranOkuyucuLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents AygıtEkleLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents EkrRenkAyarıLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents RenkYonetimiLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents WinOzAçLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents GorDilEkleLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents GnAnBilİşlLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents SysOZUzakLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents GrvYoneticiBtn As System.Windows.Forms.Button
    Friend WithEvents DsyGezginiBtn As System.Windows.Forms.Button
    Friend WithEvents KarakterEşlemLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents KlasörOluşShbLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents DsyŞifrelemeLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents OpenRequestLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents VarsayılanUygulamaLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents ÖzelDznlLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents MadiaPlayerLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents HızlıYrdLinkLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents OlayGoruntuleLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents AdKaydediciLinkLbl As System.Windows.Forms.LinkLabel

End Class
