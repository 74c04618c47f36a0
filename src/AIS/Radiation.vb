' Declares five structures and one shared module-level instance of each: Exchg holds three Double
' scalars and a file name, RadWave holds Complex and Double arrays with two scalar wave values,
' Inci_Rad holds two- and three-dimensional Complex arrays, Hydro holds the arrays and counts of
' Interaction, and PLOTGPH holds two plotting arrays. Complex is System.Numerics.Complex. Hydro is
' declared above Interaction, which VB allows because declaration order inside a module does not
' matter.
Imports System.Math
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports System.Numerics

Namespace AIS
Module Radiation

    Public Structure Exchange
        Dim FFTData As Double
        Dim FFTprd As Double
        Dim MotFile As String
        Dim FFTWavMax As Double
    End Structure
    Public Exchg As Exchange

    ''' <summary>
    ''' Only Wave_Length and Wave_Ang are scalars; every other field must be ReDim'd before
    ''' indexing, or a NullReferenceException follows.
    ''' </summary>
    Public Structure Wave_Rad
        Dim ExciForce(,) As Complex
        Dim Damp(,,) As Double
        Dim AdMass(,,) As Double
        Dim Motion(,) As Complex
        Dim CG() As Double
        Dim KXX() As Double
        Dim KYY() As Double
        Dim KZZ() As Double
        Dim LEN() As Double
        Dim BEN() As Double
        Dim GML() As Double
        Dim GMT() As Double
        Dim VOL() As Double
        Dim WAREA() As Double
        Dim CB() As Double
        Dim CW() As Double
        Dim Wave_Length As Double
        Dim Wave_Ang As Double
    End Structure
    Public RadWave As Wave_Rad

    Public Structure Incident_Radiation
        Dim ZLX(,) As Complex
        Dim ZLY(,) As Complex
        Dim ZLZ(,) As Complex
        Dim ZLN(,) As Complex
        Dim ZRX(,) As Complex
        Dim ZRY(,) As Complex
        Dim ZRZ(,) As Complex
        Dim ZRN(,) As Complex
        Dim ZRad(,,) As Complex
        Dim ZDifX(,,) As Complex
        Dim ZDifY(,,) As Complex
        Dim ZDifZ(,,) As Complex
        Dim ZDifN(,,) As Complex
    End Structure
    Public Hydro As Interaction
    Public Inci_Rad As Incident_Radiation
    ''' <summary>
    ''' Apart from the four Integer fields NumCoor, NumCTR, SURF_MESH and SURF_OFF, every field is a
    ''' Double array of one to three dimensions, Nothing until ReDim'd.
    ''' </summary>
    Public Structure Interaction
        Dim WavCoorX() As Double
        Dim WavCoorY() As Double
        Dim WavPanel(,) As Double
        Dim WavCTRX() As Double
        Dim WavCTRY() As Double
        Dim NorCTRX() As Double
        Dim NorCTRY() As Double
        Dim NorAng() As Double
        Dim BodyAng() As Double
        Dim BodyCTRX() As Double
        Dim BodyCTRY() As Double
        Dim NorCoorX() As Double
        Dim NorCoorY() As Double
        Dim NumCoor As Integer
        Dim NumCTR As Integer
        Dim SURF_MESH As Integer
        Dim SURF_OFF As Integer
        Dim DissEner(,) As Double
        Dim RadWaveH(,) As Double
        Dim Initial_Lgt(,) As Double
        Dim SUR_LGT_OFF(,) As Double
        Dim SUR_LGT_CTR(,) As Double
        Dim WAVE_ANG(,) As Double
        Dim WAVE_ANG_OFF(,) As Double
        Dim SUR_CIR_OFF(,,) As Double
        Dim SUR_WHT_OFF(,,) As Double
        Dim SUR_CIR_CTR(,,) As Double
        Dim SUR_WHT_CTR(,,) As Double
        Dim SUR_Wav_OFF(,) As Double
        Dim SUR_Wav_CTR(,) As Double
        Dim SUR_IncidentW_OFF() As Double
        Dim SUR_IncidentW_CTR() As Double
        Dim SUR_SprPosWh_OFF() As Double
        Dim SUR_SprPosWh_CTR() As Double
        Dim Body_Rad(,) As Double
        Dim Body_Rad_Ang(,) As Double
        Dim Body_Ctr_Rad() As Double
        Dim Body_Lead_Phase(,) As Double
        Dim Body_WH(,,) As Double
        Dim Body_WH_AVG(,,) As Double
        Dim EnergyPhase() As Double
    End Structure

    ''' <summary>
    ''' PLOT_GPH has no access modifier, but its Dim fields are still Public, as in any Structure.
    ''' </summary>
    Structure PLOT_GPH
        Dim COL_CTR() As Double
        Dim COL_SIDE(,) As Double
    End Structure
    Public PLOTGPH As PLOT_GPH

End Module
End Namespace
