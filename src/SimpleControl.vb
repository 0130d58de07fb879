''' <summary>
''' Holds a username for the interface property, echoing every assigned value onto the greeting
''' label.
''' </summary>
Public Class SimpleControl
    Implements TrialControl.AxMyControl
    Dim strUsername As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property Username() As String Implements TrialControl.AxMyControl.Username
        Get
            Return strUsername
        End Get
        Set(ByVal Value As String)
            strUsername = Value
            ' Only this setter keeps the label matching the stored field.
            lblGreetings.Text = Value
        End Set
    End Property
End Class
