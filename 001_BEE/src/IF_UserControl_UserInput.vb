' Contract for user controls that raise each user input through one event, as a kind from the
' nested enum plus an untyped payload.
Option Strict On
Option Explicit On

Public Interface IF_UserControl_UserInput
    Event UserInput(ByVal InputType As eInputType, ByVal Data As Object)
    Overloads Sub ShowAnswer()
    Enum eInputType
        NoteDown
        NoteUp
        GO_REGO
        Digest
        Interval
        Chord
        Tuning
    End Enum
End Interface
