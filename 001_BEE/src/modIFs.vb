''' <summary>
''' Contracts for user controls: a type tag, handing in a progress object, shutdown, setup-change
''' and feedback members.
''' </summary>
Public Interface IF_UserControl
    ReadOnly Property bmpUC_Type() As ebmpUC_Type
    Sub SetDynamicObjects(ByRef Progress As Progress_BASE)
    Sub Shutdown()
End Interface

Public Interface IF_UserControl_Setup
    Event SetupChanged()
End Interface

Public Interface IF_UserControl_UserFeedback
    Sub UpdateData()
    Sub ShowAnswer()
End Interface
