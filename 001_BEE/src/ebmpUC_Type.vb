' Three user control kinds numbered from 1, so 0 matches no member.
Option Explicit On

Public Enum ebmpUC_Type
    Setup = 1
    UserFeedback = 2
    UserInput = 3
End Enum
