<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Debug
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
        Me.Debug_ListBox = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Debug_ListBox
        '
        Me.Debug_ListBox.FormattingEnabled = True
        Me.Debug_ListBox.Location = New System.Drawing.Point(12, 14)
        Me.Debug_ListBox.Name = "Debug_ListBox"
        Me.Debug_ListBox.Size = New System.Drawing.Size(722, 238)
        Me.Debug_ListBox.TabIndex = 0
        '
        'Debug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 262)
        Me.Controls.Add(Me.Debug_ListBox)
        Me.Name = "Debug"
        Me.Text = "Debug"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Debug_ListBox As System.Windows.Forms.ListBox
End Class
