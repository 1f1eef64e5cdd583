Partial Public Class D3676

    ''' <summary>
    ''' The settings that Save Current Values writes to LTC3676Data.dat and that Load Stored Values
    ''' and the start-up read back: the write-box texts, the four options and the resistor network.
    ''' </summary>
    <Serializable()> _
    Public Class LTC3676PersistentData
        ''' <summary>
        ''' Each register string keeps a write-box text as it stood; the option handlers that later
        ''' reparse it expect hex no larger than ff, such as "a5", and throw on anything else.
        ''' </summary>
        Public BUCK1regval As String
        Public BUCK2regval As String
        Public BUCK3regval As String
        Public BUCK4regval As String
        Public LDOAregval As String
        Public LDOBregval As String
        Public SQD1regval As String
        Public SQD2regval As String
        Public CNTRLregval As String
        Public DVB1Aregval As String
        Public DVB1Bregval As String
        Public DVB2Aregval As String
        Public DVB2Bregval As String
        Public DVB3Aregval As String
        Public DVB3Bregval As String
        Public DVB4Aregval As String
        Public DVB4Bregval As String
        Public MSKIRQregval As String
        Public MSKPGregval As String
        Public USERregval As String

        ''' <summary>
        ''' Because the class is marked Serializable, these public fields are its stored form;
        ''' renaming, retyping or removing any of them changes what saved files map back to.
        ''' </summary>
        Public SaveConfig As Boolean
        Public UpdateStatus As Boolean
        Public UpdateCommand As Boolean
        Public ShutdownSave As Boolean

        ''' <summary>
        ''' Seven up/low resistor pairs, one for each of B1 to B4, LDO1, LDO2 and LDO4; each Rup
        ''' field sits directly before its Rlo partner.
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
        ''' A second set with the same seven pairs in the same order, kept as separate Single values
        ''' beside the ones above.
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
    End Class

End Class
