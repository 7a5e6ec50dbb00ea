' Names the intervals from unison to octave, each with an EnumWDesc label holding French and
' English text after [FR] and [EN] markers.
Option Explicit On

''' <summary>
''' Default numbering runs 0 to 12 in declaration order, matching the size in semitones, so Quinte =
''' 7 and Octave = 12.
''' </summary>
Public Enum eIntervals
    <EnumWDesc("[FR]Unisson[EN]Unisson")> Unisson
    <EnumWDesc("[FR]Seconde diminuée[EN]Minor second")> SecondeMineure
    <EnumWDesc("[FR]Seconde[EN]Second")> Seconde
    <EnumWDesc("[FR]Tierce mineure[EN]Minor third")> TierceMineure
    <EnumWDesc("[FR]Tierce majeure[EN]Major third")> TierceMajeure
    <EnumWDesc("[FR]Quarte[EN]Perfect fourth")> Quarte
    <EnumWDesc("[FR]Quinte diminuée[EN]Diminished fifth")> QuinteDiminuee
    <EnumWDesc("[FR]Quinte[EN]Perfect fifth")> Quinte
    <EnumWDesc("[FR]Sixte mineure[EN]Minor sixth")> SixteMineure
    <EnumWDesc("[FR]Sixte majeure[EN]Major sixth")> SixteMajeure
    <EnumWDesc("[FR]Septième mineure[EN]Minor seventh")> SeptiemeMineure
    <EnumWDesc("[FR]Septième majeure[EN]Major seventh")> SeptiemeMajeure
    <EnumWDesc("[FR]Octave[EN]Octave")> Octave
End Enum
