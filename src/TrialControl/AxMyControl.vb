' Declares a contract exposing a single readable and writable username string property.
Option Strict On
Option Explicit On 

Namespace TrialControl
Public Interface AxMyControl

    Property Username() As String

End Interface
End Namespace
