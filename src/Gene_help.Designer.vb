' The help window's fields and layout: one read-only text that explains the ten-letter colour code
' and the button that closes the window.
Partial Class Gene_help
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        'Button1
        Me.Button1.Location = New System.Drawing.Point(184, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 0
        'Label1
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 160)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "The ten-letter code of a clicked row:" & vbCrLf & _
            "Letters 1-4, head: RRoo/RYoo red, bboo/bYoo black, RRii/RYii orange; the second letter is Y for a female." & vbCrLf & _
            "Letters 5-6, chest: PP purple, ww white, ll lilac." & vbCrLf & _
            "Letters 7-10, body: GGoo/GYoo normal, GGmm/GYmm blue, GI sf yellow, II df yellow, IY yellow for a female; " & _
            "mm where blue is in the row, oo where it is not."
        'Gene_help
        Me.ClientSize = New System.Drawing.Size(480, 220)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Gene_help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)
    End Sub
End Class
