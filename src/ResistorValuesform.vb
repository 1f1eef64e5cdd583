' Displays, for each of seven resistor pairs (B1 to B4, LDO1, LDO2 and LDO4), the upper and lower
' resistor values, their trnc values and a computed sensitivity figure. Before the form is shown,
' a caller fills the public fields, either with LoadStoredResistorValues from a persisted data
' object or with LoadDefaultResistorValues from built-in defaults. When the form appears, the
' Shown handler reads those fields and computes each pair's ratio Rup/(Rup+Rlo). It scales that
' ratio by each trnc value and rounds the result to two decimals. It then writes the results, the
' raw values and the trnc values into the text boxes.
Partial Public Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are the control fields for the LDO2 and LDO4 rows; the Shown handler writes into the
    ''' sens, val, tol and Senssum boxes among them.
    ''' </summary>
    Public WithEvents RupLDO2sens As System.Windows.Forms.TextBox
    Public WithEvents RupLDO2val As System.Windows.Forms.TextBox
    Public WithEvents RloLDO2senslabel As System.Windows.Forms.Label
    Public WithEvents B1RupTolLabel As System.Windows.Forms.Label
    Public WithEvents SenssumLDO2 As System.Windows.Forms.TextBox
    Public WithEvents RloLDO2sens As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents RloLDO4sens As System.Windows.Forms.TextBox
    Public WithEvents RupLDO4val As System.Windows.Forms.TextBox
    Public WithEvents SenssumLDO4 As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents RupLDO4sens As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents RloLDO4tol As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents RloLDO4val As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents RupLDO4tol As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' These are the named defaults used by LoadDefaultResistorValues; the other defaults there are
    ''' the literals 1000 and 1100.
    ''' </summary>
    Const RloB1def As Single = 280
    Const RloB4def As Single = 931
    Const RloLDO1def As Single = 316
    Const RloLDO2def As Single = 348
    Const RupLDO4def As Single = 732
    ''' <summary>
    ''' These are the working resistor values for each pair. They start at zero, so one of the two
    ''' load methods must run before Shown; otherwise each ratio becomes 0/0 and the boxes show NaN.
    ''' </summary>
    Public RupB1 As Single
    Public RloB1 As Single
    Public RupB2 As Single
    Public RloB2 As Single
    Public RupB3 As Single
    Public RloB3 As Single
    Public RupB4 As Single
    Public RloB4 As Single
    Public RupLDO1 As Single
    Public RloLDO1 As Single
    Public RupLDO2 As Single
    Public RloLDO2 As Single
    Public RupLDO4 As Single
    Public RloLDO4 As Single

    ''' <summary>
    ''' These are the trnc values for each resistor. Shown multiplies the pair ratio by them and
    ''' also displays them unchanged in the tol boxes.
    ''' </summary>
    Public RupB1trnc As Single
    Public RloB1trnc As Single
    Public RupB2trnc As Single
    Public RloB2trnc As Single
    Public RupB3trnc As Single
    Public RloB3trnc As Single
    Public RupB4trnc As Single
    Public RloB4trnc As Single
    Public RupLDO1trnc As Single
    Public RloLDO1trnc As Single
    Public RupLDO2trnc As Single
    Public RloLDO2trnc As Single
    Public RupLDO4trnc As Single
    Public RloLDO4trnc As Single


    ''' <summary>
    ''' Runs when the form first appears. The Rup and Rlo sensitivities of a pair both use the same
    ''' ratio Rup/(Rup+Rlo), so they differ only by their trnc factor. For example, with the B2
    ''' defaults, 1000/(1000+1100)=0.476..., times 1.0, rounds to 0.48 in both boxes.
    ''' </summary>
    Private Sub ResistorValuesform_Shown(eventSender As System.Object, eventArgs As System.EventArgs) Handles Me.Shown
        RupB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RupB1trnc, 2)
        RloB1sens.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RloB1trnc, 2)
        RupB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RupB2trnc, 2)
        RloB2sens.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RloB2trnc, 2)
        RupB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RupB3trnc, 2)
        RloB3sens.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RloB3trnc, 2)
        RupB4sens.Text = Math.Round(RupB4 / (RupB4 + RloB4) * RupB4trnc, 2)
        RloB4sens.Text = Math.Round(RupB4 / (RupB4 + RloB4) * RloB4trnc, 2)
        RupLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1trnc, 2)
        RloLDO1sens.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1trnc, 2)
        RupLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2trnc, 2)
        RloLDO2sens.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2trnc, 2)
        RupLDO4sens.Text = Math.Round(RupLDO4 / (RupLDO4 + RloLDO4) * RupLDO4trnc, 2)
        RloLDO4sens.Text = Math.Round(RupLDO4 / (RupLDO4 + RloLDO4) * RloLDO4trnc, 2)
        ' Each sum adds the two unrounded products before rounding, so it can differ from the sum
        ' of the displayed boxes. With the B2 defaults, 0.476+0.476=0.952 shows as 0.95, while the
        ' two boxes show 0.48 each. The B4 pair writes to SenssumBB.
        SenssumB1.Text = Math.Round(RupB1 / (RupB1 + RloB1) * RupB1trnc + RupB1 / (RupB1 + RloB1) * RloB1trnc, 2) 'Sensitivity Summary
        SenssumB2.Text = Math.Round(RupB2 / (RupB2 + RloB2) * RupB2trnc + RupB2 / (RupB2 + RloB2) * RloB2trnc, 2)
        SenssumB3.Text = Math.Round(RupB3 / (RupB3 + RloB3) * RupB3trnc + RupB3 / (RupB3 + RloB3) * RloB3trnc, 2)
        SenssumBB.Text = Math.Round(RupB4 / (RupB4 + RloB4) * RupB4trnc + RupB4 / (RupB4 + RloB4) * RloB4trnc, 2)
        SenssumLDO1.Text = Math.Round(RupLDO1 / (RupLDO1 + RloLDO1) * RupLDO1trnc + RupLDO1 / (RupLDO1 + RloLDO1) * RloLDO1trnc, 2)
        SenssumLDO2.Text = Math.Round(RupLDO2 / (RupLDO2 + RloLDO2) * RupLDO2trnc + RupLDO2 / (RupLDO2 + RloLDO2) * RloLDO2trnc, 2)
        SenssumLDO4.Text = Math.Round(RupLDO4 / (RupLDO4 + RloLDO4) * RupLDO4trnc + RupLDO4 / (RupLDO4 + RloLDO4) * RloLDO4trnc, 2)
        'Resistor Values set in the forms
        RupB1val.Text = RupB1
        RloB1val.Text = RloB1
        RupB2val.Text = RupB2
        RloB2val.Text = RloB2
        RupB3val.Text = RupB3
        RloB3val.Text = RloB3
        RupB4val.Text = RupB4
        RloB4val.Text = RloB4
        RupLDO1val.Text = RupLDO1
        RloLDO1val.Text = RloLDO1
        RupLDO2val.Text = RupLDO2
        RloLDO2val.Text = RloLDO2
        RupLDO4val.Text = RupLDO4
        RloLDO4val.Text = RloLDO4
        'Tolerances in the forms
        RupB1tol.Text = RupB1trnc
        RloB1tol.Text = RloB1trnc
        RupB2tol.Text = RupB2trnc
        RloB2tol.Text = RloB2trnc
        RupB3tol.Text = RupB3trnc
        RloB3tol.Text = RloB3trnc
        RupB4tol.Text = RupB4trnc
        RloB4tol.Text = RloB4trnc
        RupLDO1tol.Text = RupLDO1trnc
        RloLDO1tol.Text = RloLDO1trnc
        RupLDO2tol.Text = RupLDO2trnc
        RloLDO2tol.Text = RloLDO2trnc
        RupLDO4tol.Text = RupLDO4trnc
        RloLDO4tol.Text = RloLDO4trnc

    End Sub

    ''' <summary>
    ''' Copies every resistor value and trnc value, field by field, from the persisted data object
    ''' into this form's fields. It does not touch the controls, so the loaded values appear only
    ''' when Shown runs afterwards.
    ''' </summary>
    Public Sub LoadStoredResistorValues(ByVal LoadArray As D3676.LTC3676PersistentData)
        RupB1 = LoadArray.RupB1
        RloB1 = LoadArray.RloB1
        RupB2 = LoadArray.RupB2
        RloB2 = LoadArray.RloB2
        RupB3 = LoadArray.RupB3
        RloB3 = LoadArray.RloB3
        RupB4 = LoadArray.RupB4
        RloB4 = LoadArray.RloB4
        RupLDO1 = LoadArray.RupLDO1
        RloLDO1 = LoadArray.RloLDO1
        RupLDO2 = LoadArray.RupLDO2
        RloLDO2 = LoadArray.RloLDO2
        RupLDO4 = LoadArray.RupLDO4
        RloLDO4 = LoadArray.RloLDO4

        RupB1trnc = LoadArray.RupB1trnc
        RloB1trnc = LoadArray.RloB1trnc
        RupB2trnc = LoadArray.RupB2trnc
        RloB2trnc = LoadArray.RloB2trnc
        RupB3trnc = LoadArray.RupB3trnc
        RloB3trnc = LoadArray.RloB3trnc
        RupB4trnc = LoadArray.RupB4trnc
        RloB4trnc = LoadArray.RloB4trnc
        RupLDO1trnc = LoadArray.RupLDO1trnc
        RloLDO1trnc = LoadArray.RloLDO1trnc
        RupLDO2trnc = LoadArray.RupLDO2trnc
        RloLDO2trnc = LoadArray.RloLDO2trnc
        RupLDO4trnc = LoadArray.RupLDO4trnc
        RloLDO4trnc = LoadArray.RloLDO4trnc


    End Sub

    ''' <summary>
    ''' Sets the built-in defaults. Every upper resistor is 1000 except LDO4, which takes
    ''' RupLDO4def. The lower resistors take 1100 or one of the named constants.
    ''' </summary>
    Public Sub LoadDefaultResistorValues()
        RupB1 = 1000.0
        RloB1 = RloB1def
        RupB2 = 1000.0
        RloB2 = 1100
        RupB3 = 1000.0
        RloB3 = 1100
        RupB4 = 1000.0
        RloB4 = RloB4def
        RupLDO1 = 1000.0
        RloLDO1 = RloLDO1def
        RupLDO2 = 1000.0
        RloLDO2 = RloLDO2def
        RupLDO4 = RupLDO4def
        RloLDO4 = 1100

        ' With every trnc at 1.0, each sensitivity equals the bare ratio. For B1,
        ' 1000/(1000+280)=0.78125 shows as 0.78, and its sum of 1.5625 shows as 1.56.
        RupB1trnc = 1.0
        RloB1trnc = 1.0
        RupB2trnc = 1.0
        RloB2trnc = 1.0
        RupB3trnc = 1.0
        RloB3trnc = 1.0
        RupB4trnc = 1.0
        RloB4trnc = 1.0
        RupLDO1trnc = 1.0
        RloLDO1trnc = 1.0
        RupLDO2trnc = 1.0
        RloLDO2trnc = 1.0
        RupLDO4trnc = 1.0
        RloLDO4trnc = 1.0

    End Sub
End Class
