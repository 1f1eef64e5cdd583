' Defines part of a Windows Forms window class that holds setup flags, an FTDIinterface object,
' three helper forms and the many controls the window shows. Field initializers run when an
' instance is built, before the constructor body, so the FTDIinterface object and helper forms
' exist before InitializeComponent creates the controls. The controls are declared WithEvents so
' that any Handles-marked event handlers in the class attach when each field is assigned. Dispose
' releases the component container before handing off to the base form.
Partial Public Class D3676
    Inherits System.Windows.Forms.Form

    'OBDEREN3676 control variables
    Public Initing As Boolean = True
    ''' <summary>
    ''' Both flags are plain public fields, so any code holding the form can change them without any
    ''' notification to the form.
    ''' </summary>
    Public Linduino As Boolean = False
    ''' <summary>
    ''' This object is created once per D3676 instance, as part of field initialization, and lives
    ''' as long as the form object.
    ''' </summary>
    Public DC590B As New FTDIinterface

    ''' <summary>
    ''' Each helper form is a separate instance owned by this form and is built together with it,
    ''' not when first shown.
    ''' </summary>
    Public ResistorValues3676 As New ResistorValuesform
    ''' <summary>
    ''' Sequencing3676 is Friend, so code outside the assembly cannot reach it, unlike its two
    ''' Public neighbours.
    ''' </summary>
    Friend Sequencing3676 As New Sequencingform
    Public AdvancedSettings3676 As New AdvancedSettingsForm

    ''' <summary>
    ''' InitializeComponent must run first. Until it does, every WithEvents control field below is
    ''' Nothing, and touching one throws a NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' components stays Nothing when no container-held components exist, so the check avoids a
        ' null call. Requiring Disposing limits this managed cleanup to an explicit Dispose call
        ' rather than finalization.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the base form always releases its own resources.
        MyBase.Dispose(Disposing)
    End Sub

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control unhooks the handlers from the
    ''' old control and hooks them to the new one.
    ''' </summary>
    Public WithEvents OptShutdownStoreNone As System.Windows.Forms.RadioButton
    Public WithEvents OptShutdownStoreCurrent As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents OptStartupLoadDefault As System.Windows.Forms.RadioButton
    Public WithEvents OptStartupLoadStored As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents CommandStoreCurrent As System.Windows.Forms.Button
    Public WithEvents commandLoadStored As System.Windows.Forms.Button
    Public WithEvents CheckPGSTATLBuck1 As System.Windows.Forms.CheckBox
    Public WithEvents checkIRQPushbutton As System.Windows.Forms.CheckBox
    Public WithEvents OptBuck4Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck4Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameLDO2Go As System.Windows.Forms.Panel
    Public WithEvents OptBuck3Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck3Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameBuck3Go As System.Windows.Forms.Panel
    Public WithEvents OptBuck2Stby As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck2Norm As System.Windows.Forms.RadioButton
    Public WithEvents FrameBuck2Go As System.Windows.Forms.Panel
    Public WithEvents OptBuck1Norm As System.Windows.Forms.RadioButton
    Public WithEvents OptBuck1Stby As System.Windows.Forms.RadioButton
    Public WithEvents frameBuck1Go As System.Windows.Forms.Panel
    Public WithEvents ComboBoxBuck3Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck3Freq As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck2Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck2Freq As System.Windows.Forms.ComboBox
    Public WithEvents ComboboxBuck1Phase As System.Windows.Forms.ComboBox
    Public WithEvents ComboBoxBuck1Freq As System.Windows.Forms.ComboBox
    Public WithEvents VinActualBox As System.Windows.Forms.TextBox
    Public WithEvents LDO3ActualBox As System.Windows.Forms.TextBox
    Public WithEvents LDO2ActualBox As System.Windows.Forms.TextBox
    Public WithEvents LDO1ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck4ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck3ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck2ActualBox As System.Windows.Forms.TextBox
    Public WithEvents Buck1ActualBox As System.Windows.Forms.TextBox
    Public WithEvents optBuck3Skip As System.Windows.Forms.RadioButton
    Public WithEvents optBuck3Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck3Forced As System.Windows.Forms.RadioButton
    Public WithEvents Buck3Mode As System.Windows.Forms.GroupBox
    Public WithEvents optBuck2Skip As System.Windows.Forms.RadioButton
    Public WithEvents optBuck2Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck2Forced As System.Windows.Forms.RadioButton
    Public WithEvents Buck2Mode As System.Windows.Forms.GroupBox
    Public WithEvents optBuck1Forced As System.Windows.Forms.RadioButton
    Public WithEvents optBuck1Burst As System.Windows.Forms.RadioButton
    Public WithEvents optBuck1skip As System.Windows.Forms.RadioButton
    Public WithEvents Buck1Mode As System.Windows.Forms.GroupBox
    Public WithEvents CommandSequencing As System.Windows.Forms.Button
    Public WithEvents LDO1VrefBox As System.Windows.Forms.TextBox
    Public WithEvents DVB2BreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB2BwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB2AreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB2AwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB1BreadBox As System.Windows.Forms.TextBox
    Public WithEvents DVB1BwriteBox As System.Windows.Forms.TextBox
    Public WithEvents DVB1AreadBox As System.Windows.Forms.TextBox

End Class
