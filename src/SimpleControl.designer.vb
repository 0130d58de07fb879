Option Strict Off
Option Explicit On 
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SimpleControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblGreetings As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.lblGreetings = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblGreetings
        '
        Me.lblGreetings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblGreetings.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGreetings.Location = New System.Drawing.Point(16, 8)
        Me.lblGreetings.Name = "lblGreetings"
        Me.lblGreetings.Size = New System.Drawing.Size(296, 112)
        Me.lblGreetings.TabIndex = 2
        '
        'SimpleControl
        '
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Controls.Add(Me.lblGreetings)
        Me.Name = "SimpleControl"
        Me.Size = New System.Drawing.Size(320, 136)
        Me.ResumeLayout(False)

    End Sub

End Class
