' Host example: puts a SimpleControl on a form and sets its Username through AxMyControl.
Module Host
    Sub Main(args As String())
        Dim control As New TrialControl.SimpleControl()
        Dim greeting As Global.TrialControl.TrialControl.AxMyControl = control
        greeting.Username = String.Join(" ", args)
        Dim form As New System.Windows.Forms.Form()
        form.ClientSize = control.Size
        form.Controls.Add(control)
        System.Windows.Forms.Application.Run(form)
    End Sub
End Module
