<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PreviousButton = New System.Windows.Forms.Button
        Me.PlayButton = New System.Windows.Forms.Button
        Me.PauseButton = New System.Windows.Forms.Button
        Me.StopButton = New System.Windows.Forms.Button
        Me.NextButton = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.My.Resources.Resources.My_Picture___torleVia
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 200)
        '
        'PreviousButton
        '
        Me.PreviousButton.Image = Global.My.Resources.Resources.Copy_of_Previous
        Me.PreviousButton.Location = New System.Drawing.Point(12, 218)
        Me.PreviousButton.Name = "PreviousButton"
        Me.PreviousButton.Size = New System.Drawing.Size(48, 40)
        '
        'PlayButton
        '
        Me.PlayButton.Image = Global.My.Resources.Resources.Play_2
        Me.PlayButton.Location = New System.Drawing.Point(65, 218)
        Me.PlayButton.Name = "PlayButton"
        Me.PlayButton.Size = New System.Drawing.Size(48, 40)
        '
        'PauseButton
        '
        Me.PauseButton.Image = Global.My.Resources.Resources.Pause
        Me.PauseButton.Location = New System.Drawing.Point(118, 218)
        Me.PauseButton.Name = "PauseButton"
        Me.PauseButton.Size = New System.Drawing.Size(48, 40)
        '
        'StopButton
        '
        Me.StopButton.Image = Global.My.Resources.Resources._Stop
        Me.StopButton.Location = New System.Drawing.Point(171, 218)
        Me.StopButton.Name = "StopButton"
        Me.StopButton.Size = New System.Drawing.Size(48, 40)
        '
        'NextButton
        '
        Me.NextButton.Image = Global.My.Resources.Resources._Next
        Me.NextButton.Location = New System.Drawing.Point(224, 218)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(48, 40)
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(284, 270)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.StopButton)
        Me.Controls.Add(Me.PauseButton)
        Me.Controls.Add(Me.PlayButton)
        Me.Controls.Add(Me.PreviousButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form1"
        Me.Text = "Advance Media Player"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PreviousButton As System.Windows.Forms.Button
    Friend WithEvents PlayButton As System.Windows.Forms.Button
    Friend WithEvents PauseButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
End Class
