<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updater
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(updater))
        Me.download = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.chooseUpdateLocation = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'download
        '
        Me.download.Enabled = False
        Me.download.Location = New System.Drawing.Point(391, 10)
        Me.download.Name = "download"
        Me.download.Size = New System.Drawing.Size(112, 31)
        Me.download.TabIndex = 0
        Me.download.Text = "Download / install"
        Me.download.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(371, 31)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Check for updates"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'chooseUpdateLocation
        '
        Me.chooseUpdateLocation.DefaultExt = "exe"
        Me.chooseUpdateLocation.Filter = "ObbeLor Update (.exe)|*.exe"
        Me.chooseUpdateLocation.Title = "Where should i save the update?"
        '
        'updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 51)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.download)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "updater"
        Me.Text = "ObbeLor Updater"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents download As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents chooseUpdateLocation As System.Windows.Forms.SaveFileDialog
End Class
