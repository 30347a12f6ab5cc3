Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Imaging
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CoreSettings
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is declared WithEvents, so event handlers elsewhere in the class can
    ''' attach to it with a Handles clause. Assigning a new instance to one of these fields moves
    ''' those handlers to the new control and detaches them from the old one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Each TabPage field shows its controls only while it is the selected page of the TabControl
    ''' that holds it, so controls on other pages stay hidden until their page is chosen.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A GroupBox is a container: hiding, disabling or moving it carries every control placed
    ''' inside it along, and each child's Location is measured from the group's corner rather than
    ''' from the form's.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TextBox1, like every control field here, is declared Friend, so any code in the same
    ''' assembly, not only this form, can read or replace its Text.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Label only displays text; the user cannot type into it or give it keyboard focus, so
    ''' anything shown there is set from code or from the designer.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' resSetW and resSetH are plain TextBoxes, so their Text is a free-form String; code that
    ''' needs a number from them has to parse it and handle text that is not numeric.
    ''' </summary>
    Friend WithEvents resSetW As System.Windows.Forms.TextBox
    Friend WithEvents resSetH As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents disapt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because curres is a Label rather than a TextBox, the user cannot change what it shows.
    ''' </summary>
    Friend WithEvents curres As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Nothing in the declaration of ip2ping limits what the user may type, so its type alone does
    ''' not hold the text to any format.
    ''' </summary>
    Friend WithEvents ip2ping As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents connectionstatus As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents produinfo As System.Windows.Forms.Label
    Friend WithEvents branchversion As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' icon_ypc, icon_internet and icon_network are PictureBoxes whose picture comes from their
    ''' Image property; while Image is Nothing, a box draws only its background.
    ''' </summary>
    Friend WithEvents icon_ypc As System.Windows.Forms.PictureBox
    Friend WithEvents icon_internet As System.Windows.Forms.PictureBox
    Friend WithEvents icon_network As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TrackBar1 keeps an Integer Value that must lie between its Minimum and Maximum. Assigning a
    ''' value outside that range raises ArgumentOutOfRangeException rather than clamping it. For
    ''' example, with the default range of 0 to 10, setting Value to 11 throws.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Button13 and Button12 are separate controls, so a handler bound to one of them with Handles
    ''' runs for the other only if both are named in that Handles clause.
    ''' </summary>
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents pctype As System.Windows.Forms.Label
    ''' <summary>
    ''' PCSpecs holds its contents as one String even when it spans several lines; its Lines
    ''' property returns the same text split at the line breaks.
    ''' </summary>
    Friend WithEvents PCSpecs As System.Windows.Forms.TextBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations decides neither the order of the tabs nor keyboard tab
    ''' order. Those follow the order in which controls are added to their containers' collections
    ''' and their TabIndex values.
    ''' </summary>
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' secmate is a Public Integer field rather than a property, so any code holding a reference to
    ''' the form can change it, and no event is raised when it does. It reads 0 until it is first
    ''' assigned.
    ''' </summary>
    Public secmate As Integer
End Class
