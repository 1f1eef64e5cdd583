' Holds the fields and constants for a Windows Forms window that sets up a power-management chip
' with four buck regulators and two LDOs, driven through a second controller and a GPIO expander.
' Bus addresses, command codes, register numbers and their defaults are kept as two-digit hex
' text. Voltage limits and DAC scaling are Single values. Byte masks either clear one field with
' And or set it with Or when a register byte is built or decoded. No methods appear here, so no
' call order is set.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class D3676
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets Handles clauses attach handlers to these four combo boxes, one per buck,
    ''' each paired with a label.
    ''' </summary>
    Friend WithEvents ComboBoxdvdtBuck1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxdvdtBuck2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxdvdtBuck3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxdvdtBuck4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each read address is its write address plus one, so only the low bit marks a read
    ''' ("78"/"79", "6E"/"6F", "C0"/"C1"); being text, they must be parsed as hex before arithmetic.
    ''' </summary>
    Public Const Write3676Addr As String = "78"
    Private Const Read3676Addr As String = "79"
    Public Const WritePICAddr As String = "6E"
    Public Const ReadPICAddr As String = "6F"

    Private Const GPIOWriteAddr As String = "C0"
    Private Const GPIOReadAddr As String = "C1"

    Public Const PICSetSequence As String = "0A"
    Public Const PICSetDirect As String = "0B"
    Public Const PICReInit As String = "0C"
    Public Const PICLoadTable As String = "0D"
    Public Const PICReadTable As String = "0E"
    Public Const PICRegulatorsOnOff As String = "0F"
    Private Const PICLoadInit As String = "1A"
    Private Const PICReadInit As String = "1B"
    Private Const PICSetPWR_ON As String = "1C"
    Private Const PICClearPWR_ON As String = "1D"
    Private Const PICReadVoltage As String = "1E"

    ''' <summary>
    ''' Writable registers pair with a Def reset value; the status, reset and clear registers near
    ''' the end have none.
    ''' </summary>
    Private Const Reg3676BUCK1 As String = "01"
    Private Const Reg3676BUCK1Def As String = "00"
    Private Const Reg3676BUCK2 As String = "02"
    Private Const Reg3676BUCK2Def As String = "00"
    Private Const Reg3676BUCK3 As String = "03"
    Private Const Reg3676BUCK3Def As String = "00"
    Private Const Reg3676BUCK4 As String = "04"
    Private Const Reg3676BUCK4Def As String = "00"
    Private Const Reg3676LDOA As String = "05"
    Private Const Reg3676LDOADef As String = "00"
    Private Const Reg3676LDOB As String = "06"
    Private Const Reg3676LDOBDef As String = "00"
    Private Const Reg3676SQD1 As String = "07"
    Private Const Reg3676SQD1Def As String = "00"
    Private Const Reg3676SQD2 As String = "08"
    Private Const Reg3676SQD2Def As String = "00"
    Private Const Reg3676CNTRL As String = "09"
    Private Const Reg3676CNTRLDef As String = "00"
    Private Const Reg3676DVB1A As String = "0A"
    ''' <summary>
    ''' Taken as a DAC code in the low five bits, 19 hex is 25, and 412.5 + 25 × 12.5 = 725, which
    ''' matches DACdefault.
    ''' </summary>
    Private Const Reg3676DVB1ADef As String = "19"
    Private Const Reg3676DVB1B As String = "0B"
    Private Const Reg3676DVB1BDef As String = "19"
    Private Const Reg3676DVB2A As String = "0C"
    Private Const Reg3676DVB2ADef As String = "19"
    Private Const Reg3676DVB2B As String = "0D"
    Private Const Reg3676DVB2BDef As String = "19"
    Private Const Reg3676DVB3A As String = "0E"
    Private Const Reg3676DVB3ADef As String = "19"
    Private Const Reg3676DVB3B As String = "0F"
    Private Const Reg3676DVB3BDef As String = "19"
    Private Const Reg3676DVB4A As String = "10"
    Private Const Reg3676DVB4ADef As String = "19"
    Private Const Reg3676DVB4B As String = "11"
    Private Const Reg3676DVB4BDef As String = "19"

    Private Const Reg3676MSKIRQ As String = "12"
    Private Const Reg3676MSKIRQDef As String = "00"
    Private Const Reg3676MSKPG As String = "13"
    ''' <summary>
    ''' FF sets all eight mask bits, while the other mask and user registers start at zero.
    ''' </summary>
    Private Const Reg3676MSKPGDef As String = "FF"
    Private Const Reg3676USER As String = "14"
    Private Const Reg3676USERDef As String = "00"
    Private Const Reg3676IRQSTAT As String = "15"
    Private Const Reg3676PGSTATL As String = "16"
    Private Const Reg3676PGSTATRT As String = "17"
    Private Const Reg3676HRST As String = "1E"
    Private Const Reg3676CLIRQ As String = "1F"

    ''' <summary>
    ''' These are the volt limits scaled by 1000: 412.5 matches B1Vmin of 0.4125.
    ''' </summary>
    Private Const DACminV As Single = 412.5F
    Private Const DACmaxV As Single = 800.0F
    ''' <summary>
    ''' (800 - 412.5) / 12.5 = 31 steps, so the codes run from 0 to 31. That is exactly the five low
    ''' bits that DACClearMask leaves free and DACCodeMask selects; a finer step or a wider range
    ''' would need more than five bits.
    ''' </summary>
    Private Const DACstep As Single = 12.5F
    ''' <summary>
    ''' (725 − 412.5) / 12.5 = 25, so the default falls on an exact step.
    ''' </summary>
    Private Const DACdefault As Single = 725

    Public Const B1Vmax As Single = 5.000F
    Public Const B1Vmin As Single = 0.4125F
    Public Const B2Vmax As Single = 5.000F
    Public Const B2Vmin As Single = 0.4125F
    Public Const B3Vmax As Single = 5.000F
    Public Const B3Vmin As Single = 0.4125F
    Public Const B4Vmax As Single = 5.000F
    Public Const B4Vmin As Single = 0.4125F
    Public Const LDO1Vmax As Single = 5.000F
    Public Const LDO1Vmin As Single = 0.8
    Public Const LDO2Vmax As Single = 5.000F
    Public Const LDO2Vmin As Single = 0.8
    Public Const LDO4Vmax As Single = 5.000F
    Public Const LDO4Vmin As Single = 0.8

    ''' <summary>
    ''' 224 keeps bits 5–7; a byte of 200 And 224 gives 192, and Or a code of 25 gives 217.
    ''' </summary>
    Private Const DACClearMask As Byte = 255 - 31
    ''' <summary>
    ''' 159 clears bits 5 and 6, giving three modes: neither bit, burst (32) or continuous (64).
    ''' </summary>
    Private Const BuckSkipMask As Byte = 255 - 32 - 64
    Private Const BuckBurstMask As Byte = 32
    Private Const BuckContMask As Byte = 64
    ''' <summary>
    ''' Each pair below is an And mask with one bit cleared and an Or mask with that bit set: bit 5
    ''' for standby select, bit 2 for frequency, bit 3 for phase, bit 0 for dv/dt.
    ''' </summary>
    Private Const BuckNormSelMask As Byte = 255 - 32
    Private Const BuckStbySelMask As Byte = 32
    Private Const BuckFreq225 As Byte = 255 - 4
    Private Const BuckFreq1125 As Byte = 4
    Private Const BuckPhase1 As Byte = 255 - 8
    Private Const Buckphase2 As Byte = 8
    Private Const dvdtFastMask As Byte = 1
    Private Const dvdtSlowMask As Byte = 254
    Private Const TimerInterval As Short = 100
    Private Const GPIO1DirMask As Byte = 64
    Private Const GPIO1StatusMask As Byte = 8
    ''' <summary>
    ''' OTWarningMask covers bits 0–1 and UVWarningMask bits 2–4, so a masked under-voltage value
    ''' moves in steps of 4 unless shifted right by two.
    ''' </summary>
    Private Const OTWarningMask As Byte = 3
    Private Const UVWarningMask As Byte = 28
    ''' <summary>
    ''' 31 + 224 = 255, so this selects exactly the bits DACClearMask clears.
    ''' </summary>
    Private Const DACCodeMask As Byte = 31

End Class
