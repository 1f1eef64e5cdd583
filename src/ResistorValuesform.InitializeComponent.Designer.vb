<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdApply As System.Windows.Forms.Button
    Public WithEvents cmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Public WithEvents TxtVOUTx As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The output multipliers, Rup/Rlo + 1, one a rail: Buck 1 to Buck 4, then LDO1, LDO2 and LDO4.
    ''' Apply sets them, and the main window multiplies each Vref by its own to show the Set voltage.
    ''' </summary>
    Public Vout1Mult As Single
    Public Vout2Mult As Single
    Public Vout3Mult As Single
    Public Vout4Mult As Single
    Public Vout5Mult As Single
    Public Vout6Mult As Single
    Public Vout7Mult As Single

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RupB1vallabel = New System.Windows.Forms.Label
        Me.RupB1val = New System.Windows.Forms.TextBox
        Me.RupB1tollabel = New System.Windows.Forms.Label
        Me.RupB1tol = New System.Windows.Forms.TextBox
        Me.RupB1senslabel = New System.Windows.Forms.Label
        Me.RupB1sens = New System.Windows.Forms.TextBox
        Me.RloB1vallabel = New System.Windows.Forms.Label
        Me.RloB1val = New System.Windows.Forms.TextBox
        Me.RloB1tollabel = New System.Windows.Forms.Label
        Me.RloB1tol = New System.Windows.Forms.TextBox
        Me.RloB1senslabel = New System.Windows.Forms.Label
        Me.RloB1sens = New System.Windows.Forms.TextBox
        Me.SensumB1Label = New System.Windows.Forms.Label
        Me.SenssumB1 = New System.Windows.Forms.TextBox
        Me.B1RupTolLabel = New System.Windows.Forms.Label
        Me.B1RloTolLabel = New System.Windows.Forms.Label
        Me.B1SenSumLabel = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.RupB2vallabel = New System.Windows.Forms.Label
        Me.RupB2val = New System.Windows.Forms.TextBox
        Me.RupB2tollabel = New System.Windows.Forms.Label
        Me.RupB2tol = New System.Windows.Forms.TextBox
        Me.RupB2senslabel = New System.Windows.Forms.Label
        Me.RupB2sens = New System.Windows.Forms.TextBox
        Me.RloB2vallabel = New System.Windows.Forms.Label
        Me.RloB2val = New System.Windows.Forms.TextBox
        Me.RloB2tollabel = New System.Windows.Forms.Label
        Me.RloB2tol = New System.Windows.Forms.TextBox
        Me.RloB2senslabel = New System.Windows.Forms.Label
        Me.RloB2sens = New System.Windows.Forms.TextBox
        Me.SensumB2Label = New System.Windows.Forms.Label
        Me.SenssumB2 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RupB3vallabel = New System.Windows.Forms.Label
        Me.RupB3val = New System.Windows.Forms.TextBox
        Me.RupB3tollabel = New System.Windows.Forms.Label
        Me.RupB3tol = New System.Windows.Forms.TextBox
        Me.RupB3senslabel = New System.Windows.Forms.Label
        Me.RupB3sens = New System.Windows.Forms.TextBox
        Me.RloB3vallabel = New System.Windows.Forms.Label
        Me.RloB3val = New System.Windows.Forms.TextBox
        Me.RloB3tollabel = New System.Windows.Forms.Label
        Me.RloB3tol = New System.Windows.Forms.TextBox
        Me.RloB3senslabel = New System.Windows.Forms.Label
        Me.RloB3sens = New System.Windows.Forms.TextBox
        Me.SensumB3Label = New System.Windows.Forms.Label
        Me.SenssumB3 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.RupB4vallabel = New System.Windows.Forms.Label
        Me.RupB4val = New System.Windows.Forms.TextBox
        Me.RupB4tollabel = New System.Windows.Forms.Label
        Me.RupB4tol = New System.Windows.Forms.TextBox
        Me.RupB4senslabel = New System.Windows.Forms.Label
        Me.RupB4sens = New System.Windows.Forms.TextBox
        Me.RloB4vallabel = New System.Windows.Forms.Label
        Me.RloB4val = New System.Windows.Forms.TextBox
        Me.RloB4tollabel = New System.Windows.Forms.Label
        Me.RloB4tol = New System.Windows.Forms.TextBox
        Me.RloB4senslabel = New System.Windows.Forms.Label
        Me.RloB4sens = New System.Windows.Forms.TextBox
        Me.SensumBBLabel = New System.Windows.Forms.Label
        Me.SenssumBB = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.RupLDO1vallabel = New System.Windows.Forms.Label
        Me.RupLDO1val = New System.Windows.Forms.TextBox
        Me.RupLDO1tollabel = New System.Windows.Forms.Label
        Me.RupLDO1tol = New System.Windows.Forms.TextBox
        Me.RupLDO1senslabel = New System.Windows.Forms.Label
        Me.RupLDO1sens = New System.Windows.Forms.TextBox
        Me.RloLDO1vallabel = New System.Windows.Forms.Label
        Me.RloLDO1val = New System.Windows.Forms.TextBox
        Me.RloLDO1tollabel = New System.Windows.Forms.Label
        Me.RloLDO1tol = New System.Windows.Forms.TextBox
        Me.RloLDO1senslabel = New System.Windows.Forms.Label
        Me.RloLDO1sens = New System.Windows.Forms.TextBox
        Me.SensumLDO1Label = New System.Windows.Forms.Label
        Me.SenssumLDO1 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.RupLDO2vallabel = New System.Windows.Forms.Label
        Me.RupLDO2val = New System.Windows.Forms.TextBox
        Me.RupLDO2tollabel = New System.Windows.Forms.Label
        Me.RupLDO2tol = New System.Windows.Forms.TextBox
        Me.RupLDO2senslabel = New System.Windows.Forms.Label
        Me.RupLDO2sens = New System.Windows.Forms.TextBox
        Me.RloLDO2vallabel = New System.Windows.Forms.Label
        Me.RloLDO2val = New System.Windows.Forms.TextBox
        Me.RloLDO2tollabel = New System.Windows.Forms.Label
        Me.RloLDO2tol = New System.Windows.Forms.TextBox
        Me.RloLDO2senslabel = New System.Windows.Forms.Label
        Me.RloLDO2sens = New System.Windows.Forms.TextBox
        Me.SensumLDO2Label = New System.Windows.Forms.Label
        Me.SenssumLDO2 = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.RupLDO4val = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.RupLDO4tol = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.RupLDO4sens = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RloLDO4val = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RloLDO4tol = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.RloLDO4sens = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SenssumLDO4 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtVOUTx = New System.Windows.Forms.TextBox
        Me.RestoreRdefaults = New System.Windows.Forms.Button
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(404, 232)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RupB1vallabel)
        Me.TabPage1.Controls.Add(Me.RupB1val)
        Me.TabPage1.Controls.Add(Me.RupB1tollabel)
        Me.TabPage1.Controls.Add(Me.RupB1tol)
        Me.TabPage1.Controls.Add(Me.RupB1senslabel)
        Me.TabPage1.Controls.Add(Me.RupB1sens)
        Me.TabPage1.Controls.Add(Me.RloB1vallabel)
        Me.TabPage1.Controls.Add(Me.RloB1val)
        Me.TabPage1.Controls.Add(Me.RloB1tollabel)
        Me.TabPage1.Controls.Add(Me.RloB1tol)
        Me.TabPage1.Controls.Add(Me.RloB1senslabel)
        Me.TabPage1.Controls.Add(Me.RloB1sens)
        Me.TabPage1.Controls.Add(Me.SensumB1Label)
        Me.TabPage1.Controls.Add(Me.SenssumB1)
        Me.TabPage1.Controls.Add(Me.B1RupTolLabel)
        Me.TabPage1.Controls.Add(Me.B1RloTolLabel)
        Me.TabPage1.Controls.Add(Me.B1SenSumLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(396, 203)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "Buck 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RupB1vallabel
        '
        Me.RupB1vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupB1vallabel.Name = "RupB1vallabel"
        Me.RupB1vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB1vallabel.TabIndex = 2
        Me.RupB1vallabel.Text = "Rup value"
        '
        'RupB1val
        '
        Me.RupB1val.Location = New System.Drawing.Point(16, 28)
        Me.RupB1val.Name = "RupB1val"
        Me.RupB1val.Size = New System.Drawing.Size(90, 22)
        Me.RupB1val.TabIndex = 3
        Me.RupB1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB1tollabel
        '
        Me.RupB1tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupB1tollabel.Name = "RupB1tollabel"
        Me.RupB1tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB1tollabel.TabIndex = 4
        Me.RupB1tollabel.Text = "Rup tolerance"
        '
        'RupB1tol
        '
        Me.RupB1tol.Location = New System.Drawing.Point(16, 80)
        Me.RupB1tol.Name = "RupB1tol"
        Me.RupB1tol.Size = New System.Drawing.Size(90, 22)
        Me.RupB1tol.TabIndex = 5
        Me.RupB1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB1senslabel
        '
        Me.RupB1senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupB1senslabel.Name = "RupB1senslabel"
        Me.RupB1senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB1senslabel.TabIndex = 6
        Me.RupB1senslabel.Text = "Rup sensitivity"
        '
        'RupB1sens
        '
        Me.RupB1sens.Location = New System.Drawing.Point(16, 132)
        Me.RupB1sens.Name = "RupB1sens"
        Me.RupB1sens.ReadOnly = True
        Me.RupB1sens.Size = New System.Drawing.Size(90, 22)
        Me.RupB1sens.TabIndex = 7
        Me.RupB1sens.TabStop = False
        Me.RupB1sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB1vallabel
        '
        Me.RloB1vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloB1vallabel.Name = "RloB1vallabel"
        Me.RloB1vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB1vallabel.TabIndex = 8
        Me.RloB1vallabel.Text = "Rlo value"
        '
        'RloB1val
        '
        Me.RloB1val.Location = New System.Drawing.Point(206, 28)
        Me.RloB1val.Name = "RloB1val"
        Me.RloB1val.Size = New System.Drawing.Size(90, 22)
        Me.RloB1val.TabIndex = 9
        Me.RloB1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB1tollabel
        '
        Me.RloB1tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloB1tollabel.Name = "RloB1tollabel"
        Me.RloB1tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB1tollabel.TabIndex = 10
        Me.RloB1tollabel.Text = "Rlo tolerance"
        '
        'RloB1tol
        '
        Me.RloB1tol.Location = New System.Drawing.Point(206, 80)
        Me.RloB1tol.Name = "RloB1tol"
        Me.RloB1tol.Size = New System.Drawing.Size(90, 22)
        Me.RloB1tol.TabIndex = 11
        Me.RloB1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB1senslabel
        '
        Me.RloB1senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloB1senslabel.Name = "RloB1senslabel"
        Me.RloB1senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB1senslabel.TabIndex = 12
        Me.RloB1senslabel.Text = "Rlo sensitivity"
        '
        'RloB1sens
        '
        Me.RloB1sens.Location = New System.Drawing.Point(206, 132)
        Me.RloB1sens.Name = "RloB1sens"
        Me.RloB1sens.ReadOnly = True
        Me.RloB1sens.Size = New System.Drawing.Size(90, 22)
        Me.RloB1sens.TabIndex = 13
        Me.RloB1sens.TabStop = False
        Me.RloB1sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumB1Label
        '
        Me.SensumB1Label.Location = New System.Drawing.Point(16, 170)
        Me.SensumB1Label.Name = "SensumB1Label"
        Me.SensumB1Label.Size = New System.Drawing.Size(170, 18)
        Me.SensumB1Label.TabIndex = 14
        Me.SensumB1Label.Text = "Sensitivity sum"
        '
        'SenssumB1
        '
        Me.SenssumB1.Location = New System.Drawing.Point(206, 166)
        Me.SenssumB1.Name = "SenssumB1"
        Me.SenssumB1.ReadOnly = True
        Me.SenssumB1.Size = New System.Drawing.Size(90, 22)
        Me.SenssumB1.TabIndex = 15
        Me.SenssumB1.TabStop = False
        Me.SenssumB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B1RupTolLabel
        '
        Me.B1RupTolLabel.Location = New System.Drawing.Point(110, 82)
        Me.B1RupTolLabel.Name = "B1RupTolLabel"
        Me.B1RupTolLabel.Size = New System.Drawing.Size(40, 18)
        Me.B1RupTolLabel.TabIndex = 16
        '
        'B1RloTolLabel
        '
        Me.B1RloTolLabel.Location = New System.Drawing.Point(300, 82)
        Me.B1RloTolLabel.Name = "B1RloTolLabel"
        Me.B1RloTolLabel.Size = New System.Drawing.Size(40, 18)
        Me.B1RloTolLabel.TabIndex = 17
        '
        'B1SenSumLabel
        '
        Me.B1SenSumLabel.Location = New System.Drawing.Point(110, 134)
        Me.B1SenSumLabel.Name = "B1SenSumLabel"
        Me.B1SenSumLabel.Size = New System.Drawing.Size(40, 18)
        Me.B1SenSumLabel.TabIndex = 18
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RupB2vallabel)
        Me.TabPage2.Controls.Add(Me.RupB2val)
        Me.TabPage2.Controls.Add(Me.RupB2tollabel)
        Me.TabPage2.Controls.Add(Me.RupB2tol)
        Me.TabPage2.Controls.Add(Me.RupB2senslabel)
        Me.TabPage2.Controls.Add(Me.RupB2sens)
        Me.TabPage2.Controls.Add(Me.RloB2vallabel)
        Me.TabPage2.Controls.Add(Me.RloB2val)
        Me.TabPage2.Controls.Add(Me.RloB2tollabel)
        Me.TabPage2.Controls.Add(Me.RloB2tol)
        Me.TabPage2.Controls.Add(Me.RloB2senslabel)
        Me.TabPage2.Controls.Add(Me.RloB2sens)
        Me.TabPage2.Controls.Add(Me.SensumB2Label)
        Me.TabPage2.Controls.Add(Me.SenssumB2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(396, 203)
        Me.TabPage2.TabIndex = 19
        Me.TabPage2.Text = "Buck 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RupB2vallabel
        '
        Me.RupB2vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupB2vallabel.Name = "RupB2vallabel"
        Me.RupB2vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB2vallabel.TabIndex = 20
        Me.RupB2vallabel.Text = "Rup value"
        '
        'RupB2val
        '
        Me.RupB2val.Location = New System.Drawing.Point(16, 28)
        Me.RupB2val.Name = "RupB2val"
        Me.RupB2val.Size = New System.Drawing.Size(90, 22)
        Me.RupB2val.TabIndex = 21
        Me.RupB2val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB2tollabel
        '
        Me.RupB2tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupB2tollabel.Name = "RupB2tollabel"
        Me.RupB2tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB2tollabel.TabIndex = 22
        Me.RupB2tollabel.Text = "Rup tolerance"
        '
        'RupB2tol
        '
        Me.RupB2tol.Location = New System.Drawing.Point(16, 80)
        Me.RupB2tol.Name = "RupB2tol"
        Me.RupB2tol.Size = New System.Drawing.Size(90, 22)
        Me.RupB2tol.TabIndex = 23
        Me.RupB2tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB2senslabel
        '
        Me.RupB2senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupB2senslabel.Name = "RupB2senslabel"
        Me.RupB2senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB2senslabel.TabIndex = 24
        Me.RupB2senslabel.Text = "Rup sensitivity"
        '
        'RupB2sens
        '
        Me.RupB2sens.Location = New System.Drawing.Point(16, 132)
        Me.RupB2sens.Name = "RupB2sens"
        Me.RupB2sens.ReadOnly = True
        Me.RupB2sens.Size = New System.Drawing.Size(90, 22)
        Me.RupB2sens.TabIndex = 25
        Me.RupB2sens.TabStop = False
        Me.RupB2sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB2vallabel
        '
        Me.RloB2vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloB2vallabel.Name = "RloB2vallabel"
        Me.RloB2vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB2vallabel.TabIndex = 26
        Me.RloB2vallabel.Text = "Rlo value"
        '
        'RloB2val
        '
        Me.RloB2val.Location = New System.Drawing.Point(206, 28)
        Me.RloB2val.Name = "RloB2val"
        Me.RloB2val.Size = New System.Drawing.Size(90, 22)
        Me.RloB2val.TabIndex = 27
        Me.RloB2val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB2tollabel
        '
        Me.RloB2tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloB2tollabel.Name = "RloB2tollabel"
        Me.RloB2tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB2tollabel.TabIndex = 28
        Me.RloB2tollabel.Text = "Rlo tolerance"
        '
        'RloB2tol
        '
        Me.RloB2tol.Location = New System.Drawing.Point(206, 80)
        Me.RloB2tol.Name = "RloB2tol"
        Me.RloB2tol.Size = New System.Drawing.Size(90, 22)
        Me.RloB2tol.TabIndex = 29
        Me.RloB2tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB2senslabel
        '
        Me.RloB2senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloB2senslabel.Name = "RloB2senslabel"
        Me.RloB2senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB2senslabel.TabIndex = 30
        Me.RloB2senslabel.Text = "Rlo sensitivity"
        '
        'RloB2sens
        '
        Me.RloB2sens.Location = New System.Drawing.Point(206, 132)
        Me.RloB2sens.Name = "RloB2sens"
        Me.RloB2sens.ReadOnly = True
        Me.RloB2sens.Size = New System.Drawing.Size(90, 22)
        Me.RloB2sens.TabIndex = 31
        Me.RloB2sens.TabStop = False
        Me.RloB2sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumB2Label
        '
        Me.SensumB2Label.Location = New System.Drawing.Point(16, 170)
        Me.SensumB2Label.Name = "SensumB2Label"
        Me.SensumB2Label.Size = New System.Drawing.Size(170, 18)
        Me.SensumB2Label.TabIndex = 32
        Me.SensumB2Label.Text = "Sensitivity sum"
        '
        'SenssumB2
        '
        Me.SenssumB2.Location = New System.Drawing.Point(206, 166)
        Me.SenssumB2.Name = "SenssumB2"
        Me.SenssumB2.ReadOnly = True
        Me.SenssumB2.Size = New System.Drawing.Size(90, 22)
        Me.SenssumB2.TabIndex = 33
        Me.SenssumB2.TabStop = False
        Me.SenssumB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RupB3vallabel)
        Me.TabPage3.Controls.Add(Me.RupB3val)
        Me.TabPage3.Controls.Add(Me.RupB3tollabel)
        Me.TabPage3.Controls.Add(Me.RupB3tol)
        Me.TabPage3.Controls.Add(Me.RupB3senslabel)
        Me.TabPage3.Controls.Add(Me.RupB3sens)
        Me.TabPage3.Controls.Add(Me.RloB3vallabel)
        Me.TabPage3.Controls.Add(Me.RloB3val)
        Me.TabPage3.Controls.Add(Me.RloB3tollabel)
        Me.TabPage3.Controls.Add(Me.RloB3tol)
        Me.TabPage3.Controls.Add(Me.RloB3senslabel)
        Me.TabPage3.Controls.Add(Me.RloB3sens)
        Me.TabPage3.Controls.Add(Me.SensumB3Label)
        Me.TabPage3.Controls.Add(Me.SenssumB3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(396, 203)
        Me.TabPage3.TabIndex = 34
        Me.TabPage3.Text = "Buck 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RupB3vallabel
        '
        Me.RupB3vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupB3vallabel.Name = "RupB3vallabel"
        Me.RupB3vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB3vallabel.TabIndex = 35
        Me.RupB3vallabel.Text = "Rup value"
        '
        'RupB3val
        '
        Me.RupB3val.Location = New System.Drawing.Point(16, 28)
        Me.RupB3val.Name = "RupB3val"
        Me.RupB3val.Size = New System.Drawing.Size(90, 22)
        Me.RupB3val.TabIndex = 36
        Me.RupB3val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB3tollabel
        '
        Me.RupB3tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupB3tollabel.Name = "RupB3tollabel"
        Me.RupB3tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB3tollabel.TabIndex = 37
        Me.RupB3tollabel.Text = "Rup tolerance"
        '
        'RupB3tol
        '
        Me.RupB3tol.Location = New System.Drawing.Point(16, 80)
        Me.RupB3tol.Name = "RupB3tol"
        Me.RupB3tol.Size = New System.Drawing.Size(90, 22)
        Me.RupB3tol.TabIndex = 38
        Me.RupB3tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB3senslabel
        '
        Me.RupB3senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupB3senslabel.Name = "RupB3senslabel"
        Me.RupB3senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB3senslabel.TabIndex = 39
        Me.RupB3senslabel.Text = "Rup sensitivity"
        '
        'RupB3sens
        '
        Me.RupB3sens.Location = New System.Drawing.Point(16, 132)
        Me.RupB3sens.Name = "RupB3sens"
        Me.RupB3sens.ReadOnly = True
        Me.RupB3sens.Size = New System.Drawing.Size(90, 22)
        Me.RupB3sens.TabIndex = 40
        Me.RupB3sens.TabStop = False
        Me.RupB3sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB3vallabel
        '
        Me.RloB3vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloB3vallabel.Name = "RloB3vallabel"
        Me.RloB3vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB3vallabel.TabIndex = 41
        Me.RloB3vallabel.Text = "Rlo value"
        '
        'RloB3val
        '
        Me.RloB3val.Location = New System.Drawing.Point(206, 28)
        Me.RloB3val.Name = "RloB3val"
        Me.RloB3val.Size = New System.Drawing.Size(90, 22)
        Me.RloB3val.TabIndex = 42
        Me.RloB3val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB3tollabel
        '
        Me.RloB3tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloB3tollabel.Name = "RloB3tollabel"
        Me.RloB3tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB3tollabel.TabIndex = 43
        Me.RloB3tollabel.Text = "Rlo tolerance"
        '
        'RloB3tol
        '
        Me.RloB3tol.Location = New System.Drawing.Point(206, 80)
        Me.RloB3tol.Name = "RloB3tol"
        Me.RloB3tol.Size = New System.Drawing.Size(90, 22)
        Me.RloB3tol.TabIndex = 44
        Me.RloB3tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB3senslabel
        '
        Me.RloB3senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloB3senslabel.Name = "RloB3senslabel"
        Me.RloB3senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB3senslabel.TabIndex = 45
        Me.RloB3senslabel.Text = "Rlo sensitivity"
        '
        'RloB3sens
        '
        Me.RloB3sens.Location = New System.Drawing.Point(206, 132)
        Me.RloB3sens.Name = "RloB3sens"
        Me.RloB3sens.ReadOnly = True
        Me.RloB3sens.Size = New System.Drawing.Size(90, 22)
        Me.RloB3sens.TabIndex = 46
        Me.RloB3sens.TabStop = False
        Me.RloB3sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumB3Label
        '
        Me.SensumB3Label.Location = New System.Drawing.Point(16, 170)
        Me.SensumB3Label.Name = "SensumB3Label"
        Me.SensumB3Label.Size = New System.Drawing.Size(170, 18)
        Me.SensumB3Label.TabIndex = 47
        Me.SensumB3Label.Text = "Sensitivity sum"
        '
        'SenssumB3
        '
        Me.SenssumB3.Location = New System.Drawing.Point(206, 166)
        Me.SenssumB3.Name = "SenssumB3"
        Me.SenssumB3.ReadOnly = True
        Me.SenssumB3.Size = New System.Drawing.Size(90, 22)
        Me.SenssumB3.TabIndex = 48
        Me.SenssumB3.TabStop = False
        Me.SenssumB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RupB4vallabel)
        Me.TabPage4.Controls.Add(Me.RupB4val)
        Me.TabPage4.Controls.Add(Me.RupB4tollabel)
        Me.TabPage4.Controls.Add(Me.RupB4tol)
        Me.TabPage4.Controls.Add(Me.RupB4senslabel)
        Me.TabPage4.Controls.Add(Me.RupB4sens)
        Me.TabPage4.Controls.Add(Me.RloB4vallabel)
        Me.TabPage4.Controls.Add(Me.RloB4val)
        Me.TabPage4.Controls.Add(Me.RloB4tollabel)
        Me.TabPage4.Controls.Add(Me.RloB4tol)
        Me.TabPage4.Controls.Add(Me.RloB4senslabel)
        Me.TabPage4.Controls.Add(Me.RloB4sens)
        Me.TabPage4.Controls.Add(Me.SensumBBLabel)
        Me.TabPage4.Controls.Add(Me.SenssumBB)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(396, 203)
        Me.TabPage4.TabIndex = 49
        Me.TabPage4.Text = "Buck 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RupB4vallabel
        '
        Me.RupB4vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupB4vallabel.Name = "RupB4vallabel"
        Me.RupB4vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB4vallabel.TabIndex = 50
        Me.RupB4vallabel.Text = "Rup value"
        '
        'RupB4val
        '
        Me.RupB4val.Location = New System.Drawing.Point(16, 28)
        Me.RupB4val.Name = "RupB4val"
        Me.RupB4val.Size = New System.Drawing.Size(90, 22)
        Me.RupB4val.TabIndex = 51
        Me.RupB4val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB4tollabel
        '
        Me.RupB4tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupB4tollabel.Name = "RupB4tollabel"
        Me.RupB4tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB4tollabel.TabIndex = 52
        Me.RupB4tollabel.Text = "Rup tolerance"
        '
        'RupB4tol
        '
        Me.RupB4tol.Location = New System.Drawing.Point(16, 80)
        Me.RupB4tol.Name = "RupB4tol"
        Me.RupB4tol.Size = New System.Drawing.Size(90, 22)
        Me.RupB4tol.TabIndex = 53
        Me.RupB4tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupB4senslabel
        '
        Me.RupB4senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupB4senslabel.Name = "RupB4senslabel"
        Me.RupB4senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupB4senslabel.TabIndex = 54
        Me.RupB4senslabel.Text = "Rup sensitivity"
        '
        'RupB4sens
        '
        Me.RupB4sens.Location = New System.Drawing.Point(16, 132)
        Me.RupB4sens.Name = "RupB4sens"
        Me.RupB4sens.ReadOnly = True
        Me.RupB4sens.Size = New System.Drawing.Size(90, 22)
        Me.RupB4sens.TabIndex = 55
        Me.RupB4sens.TabStop = False
        Me.RupB4sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB4vallabel
        '
        Me.RloB4vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloB4vallabel.Name = "RloB4vallabel"
        Me.RloB4vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB4vallabel.TabIndex = 56
        Me.RloB4vallabel.Text = "Rlo value"
        '
        'RloB4val
        '
        Me.RloB4val.Location = New System.Drawing.Point(206, 28)
        Me.RloB4val.Name = "RloB4val"
        Me.RloB4val.Size = New System.Drawing.Size(90, 22)
        Me.RloB4val.TabIndex = 57
        Me.RloB4val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB4tollabel
        '
        Me.RloB4tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloB4tollabel.Name = "RloB4tollabel"
        Me.RloB4tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB4tollabel.TabIndex = 58
        Me.RloB4tollabel.Text = "Rlo tolerance"
        '
        'RloB4tol
        '
        Me.RloB4tol.Location = New System.Drawing.Point(206, 80)
        Me.RloB4tol.Name = "RloB4tol"
        Me.RloB4tol.Size = New System.Drawing.Size(90, 22)
        Me.RloB4tol.TabIndex = 59
        Me.RloB4tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloB4senslabel
        '
        Me.RloB4senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloB4senslabel.Name = "RloB4senslabel"
        Me.RloB4senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloB4senslabel.TabIndex = 60
        Me.RloB4senslabel.Text = "Rlo sensitivity"
        '
        'RloB4sens
        '
        Me.RloB4sens.Location = New System.Drawing.Point(206, 132)
        Me.RloB4sens.Name = "RloB4sens"
        Me.RloB4sens.ReadOnly = True
        Me.RloB4sens.Size = New System.Drawing.Size(90, 22)
        Me.RloB4sens.TabIndex = 61
        Me.RloB4sens.TabStop = False
        Me.RloB4sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumBBLabel
        '
        Me.SensumBBLabel.Location = New System.Drawing.Point(16, 170)
        Me.SensumBBLabel.Name = "SensumBBLabel"
        Me.SensumBBLabel.Size = New System.Drawing.Size(170, 18)
        Me.SensumBBLabel.TabIndex = 62
        Me.SensumBBLabel.Text = "Sensitivity sum"
        '
        'SenssumBB
        '
        Me.SenssumBB.Location = New System.Drawing.Point(206, 166)
        Me.SenssumBB.Name = "SenssumBB"
        Me.SenssumBB.ReadOnly = True
        Me.SenssumBB.Size = New System.Drawing.Size(90, 22)
        Me.SenssumBB.TabIndex = 63
        Me.SenssumBB.TabStop = False
        Me.SenssumBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RupLDO1vallabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1val)
        Me.TabPage5.Controls.Add(Me.RupLDO1tollabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1tol)
        Me.TabPage5.Controls.Add(Me.RupLDO1senslabel)
        Me.TabPage5.Controls.Add(Me.RupLDO1sens)
        Me.TabPage5.Controls.Add(Me.RloLDO1vallabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1val)
        Me.TabPage5.Controls.Add(Me.RloLDO1tollabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1tol)
        Me.TabPage5.Controls.Add(Me.RloLDO1senslabel)
        Me.TabPage5.Controls.Add(Me.RloLDO1sens)
        Me.TabPage5.Controls.Add(Me.SensumLDO1Label)
        Me.TabPage5.Controls.Add(Me.SenssumLDO1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(396, 203)
        Me.TabPage5.TabIndex = 64
        Me.TabPage5.Text = "LDO1"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RupLDO1vallabel
        '
        Me.RupLDO1vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupLDO1vallabel.Name = "RupLDO1vallabel"
        Me.RupLDO1vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO1vallabel.TabIndex = 65
        Me.RupLDO1vallabel.Text = "Rup value"
        '
        'RupLDO1val
        '
        Me.RupLDO1val.Location = New System.Drawing.Point(16, 28)
        Me.RupLDO1val.Name = "RupLDO1val"
        Me.RupLDO1val.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO1val.TabIndex = 66
        Me.RupLDO1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupLDO1tollabel
        '
        Me.RupLDO1tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupLDO1tollabel.Name = "RupLDO1tollabel"
        Me.RupLDO1tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO1tollabel.TabIndex = 67
        Me.RupLDO1tollabel.Text = "Rup tolerance"
        '
        'RupLDO1tol
        '
        Me.RupLDO1tol.Location = New System.Drawing.Point(16, 80)
        Me.RupLDO1tol.Name = "RupLDO1tol"
        Me.RupLDO1tol.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO1tol.TabIndex = 68
        Me.RupLDO1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupLDO1senslabel
        '
        Me.RupLDO1senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupLDO1senslabel.Name = "RupLDO1senslabel"
        Me.RupLDO1senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO1senslabel.TabIndex = 69
        Me.RupLDO1senslabel.Text = "Rup sensitivity"
        '
        'RupLDO1sens
        '
        Me.RupLDO1sens.Location = New System.Drawing.Point(16, 132)
        Me.RupLDO1sens.Name = "RupLDO1sens"
        Me.RupLDO1sens.ReadOnly = True
        Me.RupLDO1sens.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO1sens.TabIndex = 70
        Me.RupLDO1sens.TabStop = False
        Me.RupLDO1sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO1vallabel
        '
        Me.RloLDO1vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloLDO1vallabel.Name = "RloLDO1vallabel"
        Me.RloLDO1vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO1vallabel.TabIndex = 71
        Me.RloLDO1vallabel.Text = "Rlo value"
        '
        'RloLDO1val
        '
        Me.RloLDO1val.Location = New System.Drawing.Point(206, 28)
        Me.RloLDO1val.Name = "RloLDO1val"
        Me.RloLDO1val.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO1val.TabIndex = 72
        Me.RloLDO1val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO1tollabel
        '
        Me.RloLDO1tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloLDO1tollabel.Name = "RloLDO1tollabel"
        Me.RloLDO1tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO1tollabel.TabIndex = 73
        Me.RloLDO1tollabel.Text = "Rlo tolerance"
        '
        'RloLDO1tol
        '
        Me.RloLDO1tol.Location = New System.Drawing.Point(206, 80)
        Me.RloLDO1tol.Name = "RloLDO1tol"
        Me.RloLDO1tol.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO1tol.TabIndex = 74
        Me.RloLDO1tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO1senslabel
        '
        Me.RloLDO1senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloLDO1senslabel.Name = "RloLDO1senslabel"
        Me.RloLDO1senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO1senslabel.TabIndex = 75
        Me.RloLDO1senslabel.Text = "Rlo sensitivity"
        '
        'RloLDO1sens
        '
        Me.RloLDO1sens.Location = New System.Drawing.Point(206, 132)
        Me.RloLDO1sens.Name = "RloLDO1sens"
        Me.RloLDO1sens.ReadOnly = True
        Me.RloLDO1sens.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO1sens.TabIndex = 76
        Me.RloLDO1sens.TabStop = False
        Me.RloLDO1sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumLDO1Label
        '
        Me.SensumLDO1Label.Location = New System.Drawing.Point(16, 170)
        Me.SensumLDO1Label.Name = "SensumLDO1Label"
        Me.SensumLDO1Label.Size = New System.Drawing.Size(170, 18)
        Me.SensumLDO1Label.TabIndex = 77
        Me.SensumLDO1Label.Text = "Sensitivity sum"
        '
        'SenssumLDO1
        '
        Me.SenssumLDO1.Location = New System.Drawing.Point(206, 166)
        Me.SenssumLDO1.Name = "SenssumLDO1"
        Me.SenssumLDO1.ReadOnly = True
        Me.SenssumLDO1.Size = New System.Drawing.Size(90, 22)
        Me.SenssumLDO1.TabIndex = 78
        Me.SenssumLDO1.TabStop = False
        Me.SenssumLDO1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RupLDO2vallabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2val)
        Me.TabPage6.Controls.Add(Me.RupLDO2tollabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2tol)
        Me.TabPage6.Controls.Add(Me.RupLDO2senslabel)
        Me.TabPage6.Controls.Add(Me.RupLDO2sens)
        Me.TabPage6.Controls.Add(Me.RloLDO2vallabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2val)
        Me.TabPage6.Controls.Add(Me.RloLDO2tollabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2tol)
        Me.TabPage6.Controls.Add(Me.RloLDO2senslabel)
        Me.TabPage6.Controls.Add(Me.RloLDO2sens)
        Me.TabPage6.Controls.Add(Me.SensumLDO2Label)
        Me.TabPage6.Controls.Add(Me.SenssumLDO2)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(396, 203)
        Me.TabPage6.TabIndex = 79
        Me.TabPage6.Text = "LDO2"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RupLDO2vallabel
        '
        Me.RupLDO2vallabel.Location = New System.Drawing.Point(16, 8)
        Me.RupLDO2vallabel.Name = "RupLDO2vallabel"
        Me.RupLDO2vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO2vallabel.TabIndex = 80
        Me.RupLDO2vallabel.Text = "Rup value"
        '
        'RupLDO2val
        '
        Me.RupLDO2val.Location = New System.Drawing.Point(16, 28)
        Me.RupLDO2val.Name = "RupLDO2val"
        Me.RupLDO2val.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO2val.TabIndex = 81
        Me.RupLDO2val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupLDO2tollabel
        '
        Me.RupLDO2tollabel.Location = New System.Drawing.Point(16, 60)
        Me.RupLDO2tollabel.Name = "RupLDO2tollabel"
        Me.RupLDO2tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO2tollabel.TabIndex = 82
        Me.RupLDO2tollabel.Text = "Rup tolerance"
        '
        'RupLDO2tol
        '
        Me.RupLDO2tol.Location = New System.Drawing.Point(16, 80)
        Me.RupLDO2tol.Name = "RupLDO2tol"
        Me.RupLDO2tol.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO2tol.TabIndex = 83
        Me.RupLDO2tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RupLDO2senslabel
        '
        Me.RupLDO2senslabel.Location = New System.Drawing.Point(16, 112)
        Me.RupLDO2senslabel.Name = "RupLDO2senslabel"
        Me.RupLDO2senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RupLDO2senslabel.TabIndex = 84
        Me.RupLDO2senslabel.Text = "Rup sensitivity"
        '
        'RupLDO2sens
        '
        Me.RupLDO2sens.Location = New System.Drawing.Point(16, 132)
        Me.RupLDO2sens.Name = "RupLDO2sens"
        Me.RupLDO2sens.ReadOnly = True
        Me.RupLDO2sens.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO2sens.TabIndex = 85
        Me.RupLDO2sens.TabStop = False
        Me.RupLDO2sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO2vallabel
        '
        Me.RloLDO2vallabel.Location = New System.Drawing.Point(206, 8)
        Me.RloLDO2vallabel.Name = "RloLDO2vallabel"
        Me.RloLDO2vallabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO2vallabel.TabIndex = 86
        Me.RloLDO2vallabel.Text = "Rlo value"
        '
        'RloLDO2val
        '
        Me.RloLDO2val.Location = New System.Drawing.Point(206, 28)
        Me.RloLDO2val.Name = "RloLDO2val"
        Me.RloLDO2val.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO2val.TabIndex = 87
        Me.RloLDO2val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO2tollabel
        '
        Me.RloLDO2tollabel.Location = New System.Drawing.Point(206, 60)
        Me.RloLDO2tollabel.Name = "RloLDO2tollabel"
        Me.RloLDO2tollabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO2tollabel.TabIndex = 88
        Me.RloLDO2tollabel.Text = "Rlo tolerance"
        '
        'RloLDO2tol
        '
        Me.RloLDO2tol.Location = New System.Drawing.Point(206, 80)
        Me.RloLDO2tol.Name = "RloLDO2tol"
        Me.RloLDO2tol.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO2tol.TabIndex = 89
        Me.RloLDO2tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RloLDO2senslabel
        '
        Me.RloLDO2senslabel.Location = New System.Drawing.Point(206, 112)
        Me.RloLDO2senslabel.Name = "RloLDO2senslabel"
        Me.RloLDO2senslabel.Size = New System.Drawing.Size(170, 18)
        Me.RloLDO2senslabel.TabIndex = 90
        Me.RloLDO2senslabel.Text = "Rlo sensitivity"
        '
        'RloLDO2sens
        '
        Me.RloLDO2sens.Location = New System.Drawing.Point(206, 132)
        Me.RloLDO2sens.Name = "RloLDO2sens"
        Me.RloLDO2sens.ReadOnly = True
        Me.RloLDO2sens.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO2sens.TabIndex = 91
        Me.RloLDO2sens.TabStop = False
        Me.RloLDO2sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SensumLDO2Label
        '
        Me.SensumLDO2Label.Location = New System.Drawing.Point(16, 170)
        Me.SensumLDO2Label.Name = "SensumLDO2Label"
        Me.SensumLDO2Label.Size = New System.Drawing.Size(170, 18)
        Me.SensumLDO2Label.TabIndex = 92
        Me.SensumLDO2Label.Text = "Sensitivity sum"
        '
        'SenssumLDO2
        '
        Me.SenssumLDO2.Location = New System.Drawing.Point(206, 166)
        Me.SenssumLDO2.Name = "SenssumLDO2"
        Me.SenssumLDO2.ReadOnly = True
        Me.SenssumLDO2.Size = New System.Drawing.Size(90, 22)
        Me.SenssumLDO2.TabIndex = 93
        Me.SenssumLDO2.TabStop = False
        Me.SenssumLDO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.RupLDO4val)
        Me.TabPage7.Controls.Add(Me.Label3)
        Me.TabPage7.Controls.Add(Me.RupLDO4tol)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.RupLDO4sens)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.RloLDO4val)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Controls.Add(Me.RloLDO4tol)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.RloLDO4sens)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.SenssumLDO4)
        Me.TabPage7.Controls.Add(Me.Label8)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(396, 203)
        Me.TabPage7.TabIndex = 94
        Me.TabPage7.Text = "LDO4"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 18)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Rup value"
        '
        'RupLDO4val
        '
        Me.RupLDO4val.Location = New System.Drawing.Point(16, 28)
        Me.RupLDO4val.Name = "RupLDO4val"
        Me.RupLDO4val.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO4val.TabIndex = 96
        Me.RupLDO4val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 18)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "Rup tolerance"
        '
        'RupLDO4tol
        '
        Me.RupLDO4tol.Location = New System.Drawing.Point(16, 80)
        Me.RupLDO4tol.Name = "RupLDO4tol"
        Me.RupLDO4tol.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO4tol.TabIndex = 98
        Me.RupLDO4tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 18)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "Rup sensitivity"
        '
        'RupLDO4sens
        '
        Me.RupLDO4sens.Location = New System.Drawing.Point(16, 132)
        Me.RupLDO4sens.Name = "RupLDO4sens"
        Me.RupLDO4sens.ReadOnly = True
        Me.RupLDO4sens.Size = New System.Drawing.Size(90, 22)
        Me.RupLDO4sens.TabIndex = 100
        Me.RupLDO4sens.TabStop = False
        Me.RupLDO4sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(206, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Rlo value"
        '
        'RloLDO4val
        '
        Me.RloLDO4val.Location = New System.Drawing.Point(206, 28)
        Me.RloLDO4val.Name = "RloLDO4val"
        Me.RloLDO4val.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO4val.TabIndex = 102
        Me.RloLDO4val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(206, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(170, 18)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Rlo tolerance"
        '
        'RloLDO4tol
        '
        Me.RloLDO4tol.Location = New System.Drawing.Point(206, 80)
        Me.RloLDO4tol.Name = "RloLDO4tol"
        Me.RloLDO4tol.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO4tol.TabIndex = 104
        Me.RloLDO4tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(206, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 18)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Rlo sensitivity"
        '
        'RloLDO4sens
        '
        Me.RloLDO4sens.Location = New System.Drawing.Point(206, 132)
        Me.RloLDO4sens.Name = "RloLDO4sens"
        Me.RloLDO4sens.ReadOnly = True
        Me.RloLDO4sens.Size = New System.Drawing.Size(90, 22)
        Me.RloLDO4sens.TabIndex = 106
        Me.RloLDO4sens.TabStop = False
        Me.RloLDO4sens.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 18)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "Sensitivity sum"
        '
        'SenssumLDO4
        '
        Me.SenssumLDO4.Location = New System.Drawing.Point(206, 166)
        Me.SenssumLDO4.Name = "SenssumLDO4"
        Me.SenssumLDO4.ReadOnly = True
        Me.SenssumLDO4.Size = New System.Drawing.Size(90, 22)
        Me.SenssumLDO4.TabIndex = 108
        Me.SenssumLDO4.TabStop = False
        Me.SenssumLDO4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(110, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 18)
        Me.Label8.TabIndex = 109
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(300, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 18)
        Me.Label9.TabIndex = 110
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(110, 134)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 18)
        Me.Label10.TabIndex = 111
        '
        'TxtVOUTx
        '
        Me.TxtVOUTx.Location = New System.Drawing.Point(12, 250)
        Me.TxtVOUTx.Name = "TxtVOUTx"
        Me.TxtVOUTx.ReadOnly = True
        Me.TxtVOUTx.Size = New System.Drawing.Size(110, 22)
        Me.TxtVOUTx.TabIndex = 112
        Me.TxtVOUTx.TabStop = False
        Me.TxtVOUTx.Text = "Buck 1"
        Me.TxtVOUTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RestoreRdefaults
        '
        Me.RestoreRdefaults.Location = New System.Drawing.Point(140, 246)
        Me.RestoreRdefaults.Name = "RestoreRdefaults"
        Me.RestoreRdefaults.Size = New System.Drawing.Size(140, 28)
        Me.RestoreRdefaults.TabIndex = 113
        Me.RestoreRdefaults.Text = "Restore Defaults"
        Me.RestoreRdefaults.UseVisualStyleBackColor = True
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(12, 290)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(110, 30)
        Me.cmdApply.TabIndex = 114
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(154, 290)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(110, 30)
        Me.cmdOK.TabIndex = 115
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(296, 290)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(110, 30)
        Me.cmdCancel.TabIndex = 116
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'ResistorValuesform
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(420, 332)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TxtVOUTx)
        Me.Controls.Add(Me.RestoreRdefaults)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResistorValuesform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resistor Divider Networks"
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
