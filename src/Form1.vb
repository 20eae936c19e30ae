' Declares the state and control references of a Windows Forms window whose designer manages this
' class, as the DesignerGenerated attribute marks. A few plain fields carry state: a path string,
' an untyped value, a selected list item and several Boolean flags. The rest are WithEvents
' references to tab pages, buttons, link labels, picture boxes, image lists, menu items, file
' dialogs and a timer. WithEvents lets methods bind to these controls' events through Handles
' clauses.
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public, so other classes can set it. It holds Nothing until something assigns it, so code
    ''' that reads it must allow for Nothing.
    ''' </summary>
    Public LinkYol As String
    ''' <summary>
    ''' There is no As clause, so the field is typed Object and starts as Nothing. Member access on
    ''' it is late-bound, which compiles only while Option Strict is off.
    ''' </summary>
    Dim DsyAdi
    ''' <summary>
    ''' ListViewItem is a class, so this field holds a reference to an item, not a snapshot of it.
    ''' Changes made through it show in any ListView that contains that item.
    ''' </summary>
    Public eleman As ListViewItem
    ''' <summary>
    ''' A Boolean field, so it starts as False.
    ''' </summary>
    Public Dsy_mi_Dzn_mi As Boolean
    ''''''''''''''DENETİM MASASI KONTROLLERİ
    Dim PncSüresi As Integer
    ''' <summary>
    ''' Five separate flags rather than an array, so each is read and set by name. All start as
    ''' False until code assigns them.
    ''' </summary>
    Dim Balon1 As Boolean
    Dim Balon2 As Boolean
    Dim Balon3 As Boolean
    Dim Balon4 As Boolean
    Dim Balon5 As Boolean

    'Windows Form Designer için gerekli
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new control to a WithEvents field detaches the Handles-bound handlers from the
    ''' old instance and attaches them to the new one. Replacing these controls at run time
    ''' therefore keeps event wiring intact.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Hkk As System.Windows.Forms.TabPage

    Friend WithEvents OzelKlasorler As System.Windows.Forms.TabPage
    Friend WithEvents SitemLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents RegisteriAçBtn As System.Windows.Forms.Button
    Friend WithEvents AygıtVeYazıcıBtn As System.Windows.Forms.Button
    Friend WithEvents DenetimMasasıBtn As System.Windows.Forms.Button
    Friend WithEvents BuBilgisayarBtn As System.Windows.Forms.Button
    Friend WithEvents BluetoothBtn As System.Windows.Forms.Button
    Friend WithEvents eskSimgeBtn As System.Windows.Forms.Button
    Friend WithEvents HesamMkBtn As System.Windows.Forms.Button
    Friend WithEvents ProgKaldırBtn As System.Windows.Forms.Button
    Friend WithEvents GörselAyarBtn As System.Windows.Forms.Button
    Friend WithEvents DurumLbl As System.Windows.Forms.Label
    Friend WithEvents Win10AyarBtn As System.Windows.Forms.Button
    Friend WithEvents Win10BaslangicMnBtn As System.Windows.Forms.Button
    Friend WithEvents SysGeriYükleBtn As System.Windows.Forms.Button

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' An ImageList stores its images by index and by key. Controls that reference it by ImageIndex
    ''' depend on the order in which images were added.
    ''' </summary>
    Friend WithEvents imList As System.Windows.Forms.ImageList
    Friend WithEvents TarihSaatBtn As System.Windows.Forms.Button

    ''' <summary>
    ''' This dialog and OpenFileDialog2 are separate instances. Each one keeps its own Filter,
    ''' InitialDirectory and last FileName between calls to ShowDialog.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents YenidenPic As System.Windows.Forms.PictureBox
    Friend WithEvents uykuPic As System.Windows.Forms.PictureBox
    Friend WithEvents KilitlePic As System.Windows.Forms.PictureBox
    Friend WithEvents OturumKptPic As System.Windows.Forms.PictureBox
    Friend WithEvents KapatPic As System.Windows.Forms.PictureBox
    Friend WithEvents AyarImList As System.Windows.Forms.ImageList
    Friend WithEvents LblLink As System.Windows.Forms.Label
    Friend WithEvents Lblindex As System.Windows.Forms.Label
    Friend WithEvents OzelKlasörPaneli As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListeTab As System.Windows.Forms.TabPage
    Friend WithEvents RegdenYukleBtn As System.Windows.Forms.Button
    Friend WithEvents EXEListEkleBtn As System.Windows.Forms.Button
    Friend WithEvents indLbl As System.Windows.Forms.Label
    Friend WithEvents FarkliSaklaBtn As System.Windows.Forms.Button
    Friend WithEvents UygulamayiCalistirMn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SatirSilMn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChkListView As System.Windows.Forms.CheckBox
    Friend WithEvents DsyDznAc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox86 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox84 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox82 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox80 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox72 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents KurtarmaSrcBtn As System.Windows.Forms.Button
    Friend WithEvents YedekleGeriYukleBtn As System.Windows.Forms.Button
    Friend WithEvents GüvenlikDuvarıiBtn As System.Windows.Forms.Button
    Friend WithEvents KÖtüAmçProTemzlmLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents WinEtkinleştirLLbl As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents LblKayanYazı As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, and only while Enabled is True.
    ''' Its handlers can change labels such as LblKayanYazı directly, without Invoke.
    ''' </summary>
    Friend WithEvents TmrKY As System.Windows.Forms.Timer
    ''' <summary>
    ''' Besides the Click event of every control, a LinkLabel raises LinkClicked. Handlers usually
    ''' bind to LinkClicked to know which link area was clicked.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A second image list, kept apart from imList and AyarImList. Each control that uses images
    ''' must point at the right list, because indexes are not shared between lists.
    ''' </summary>
    Friend WithEvents İMGBaşlaDur As System.Windows.Forms.ImageList
    Friend WithEvents UEFBtn As System.Windows.Forms.Button
End Class
