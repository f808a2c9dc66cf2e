<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class readme
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBoxReadme = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBoxReadme
        '
        Me.TextBoxReadme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxReadme.Multiline = True
        Me.TextBoxReadme.Name = "TextBoxReadme"
        Me.TextBoxReadme.ReadOnly = True
        Me.TextBoxReadme.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxReadme.TabIndex = 0
        Me.TextBoxReadme.Text = "1. Keep a copy of your pes2012.exe before you change it." & vbCrLf & _
            "2. Menu > open ( Game ): pick the pes2012.exe." & vbCrLf & _
            "3. Choose the camera type: Long, Wide or Pitch Line." & vbCrLf & _
            "4. Set the height, the zoom for the near side and the far side, and the angle." & vbCrLf & _
            "5. Press accept ... to keep these values for the chosen camera type." & vbCrLf & _
            "   Do steps 3 to 5 for each camera type you want to change." & vbCrLf & _
            "6. Tick ""set Angle"" if the angle is to be written too." & vbCrLf & _
            "7. Menu > save ( Game ) writes the values into the pes2012.exe."
        '
        'readme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 130)
        Me.Controls.Add(Me.TextBoxReadme)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "readme"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Readme"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxReadme As System.Windows.Forms.TextBox

End Class
