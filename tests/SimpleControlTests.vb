''' <summary>
''' Checks that setting Username on a SimpleControl, directly or through an AxMyControl-typed
''' reference, updates the child control keyed lblGreetings and reads back unchanged.
''' </summary>
Public Class SimpleControlTests
    <Fact>
    Public Sub LabelShowsLastUsername()
        Dim control As New SimpleControl()
        control.Username = "Ada"
        ' The second assignment shows the label keeps only the latest value.
        control.Username = "Grace"
        Assert.Equal("Grace", control.Controls("lblGreetings").Text)
        Assert.Equal("Grace", control.Username)
    End Sub

    <Fact>
    Public Sub HostSetsUsernameThroughAxMyControl()
        Dim control As New SimpleControl()
        ' Username is then set through AxMyControl's member, not SimpleControl's own.
        Dim host As Global.TrialControl.TrialControl.AxMyControl = control
        host.Username = "Ada"
        Assert.Equal("Ada", control.Controls("lblGreetings").Text)
        Assert.Equal("Ada", host.Username)
    End Sub
End Class
