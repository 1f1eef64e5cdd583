' Windows Forms dialog whose designer-generated half declares its controls: two tab pages of
' labels, check boxes, drop-down lists, PowerPacks line shapes and an OK button. The constructor
' builds these controls through InitializeComponent, and Dispose releases the designer's component
' container. The class also holds byte masks that come in set/clear pairs, plus two pieces of
' per-instance state, CurrentlyOn and WriteAllmemory, which any member of the partial class can
' read or change.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' The container is released only during an explicit dispose (Disposing is True) and only
        ' if the designer created it. On a finalizer pass, with Disposing False, managed objects
        ' are left alone.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs last and in both cases, so the form's handle and child controls are
        ' released after the container.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ToolTip1 is Public and lacks WithEvents, so Handles clauses cannot bind to its events,
    ''' unlike the Friend WithEvents controls below.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dipswitchCheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ButtonB1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLDO3 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLDO2 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB4 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB3 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB2 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDirectMode As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ButtonLDO4 As System.Windows.Forms.CheckBox
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape20 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape19 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBuck4Down As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents ComboBuck3Down As System.Windows.Forms.ComboBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ComboBuck2Down As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Each On constant has exactly one bit set, and its Off partner is that bit's complement
    ''' within a byte. OR with On sets the flag and AND with Off clears it, leaving the other bits
    ''' as they were; for example 0 Or B1On = 1, and 255 And B1Off = 254.
    ''' </summary>
    Const B1On As Byte = 1
    Const B1Off As Byte = 254
    Const B2On As Byte = 2
    Const B2Off As Byte = 253
    Const B3On As Byte = 4
    Const B3Off As Byte = 251
    Const B4On As Byte = 8
    Const B4Off As Byte = 247
    Const LDO2On As Byte = 16
    Const LDO2Off As Byte = 239
    Const LDO3On As Byte = 32
    Const LDO3Off As Byte = 223

    ''' <summary>
    ''' BuckEnable is the top bit (128) and BuckDisable (127) is every other bit, the same set/clear
    ''' pairing.
    ''' </summary>
    Const BuckEnable As Byte = 128
    Const BuckDisable As Byte = 127

    ''' <summary>
    ''' LDO24Enable has the same bit value as B3On (4), and LDO3Enable the same as LDO3On (32).
    ''' Which flag is meant therefore depends on the byte the mask is applied to.
    ''' </summary>
    Const LDO24Enable As Byte = 4
    Const LDO24Disable As Byte = 251

    Const LDO3Enable As Byte = 32
    Const LDO3Disable As Byte = 223

    'direct mode masks
    Public Const LDO4On As Byte = 64
    ''' <summary>
    ''' LDO4On and LDO4Off are Public, unlike the other masks, so code outside the class can reach
    ''' them as Sequencingform.LDO4On.
    ''' </summary>
    Public Const LDO4Off As Byte = 191

    ''' <summary>
    ''' SequenceDownMask keeps only the low two bits, giving four possible values from 0 to 3; for
    ''' example 14 And 3 = 2.
    ''' </summary>
    Const SequenceDownMask As Byte = 3

    ''' <summary>
    ''' This top-bit pair has the same values as BuckEnable and BuckDisable.
    ''' </summary>
    Const PWR_ONOnMask As Byte = 128
    Const PWR_ONOffMask As Byte = 127

    ''' <summary>
    ''' DirectControl is bit value 32, the same as LDO3On and LDO3Enable, and NoDirectControl is its
    ''' complement.
    ''' </summary>
    Const DirectControl As Byte = 32
    Const NoDirectControl As Byte = 223

    ''' <summary>
    ''' CurrentlyOn starts with only the top bit set (128), matching PWR_ONOnMask, so CurrentlyOn
    ''' And PWR_ONOnMask is nonzero until something changes it.
    ''' </summary>
    Dim CurrentlyOn As Byte = PWR_ONOnMask

    ''' <summary>
    ''' WriteAllmemory starts False for each new form instance.
    ''' </summary>
    Dim WriteAllmemory As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used, since until then every
    ''' control field above is Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
