<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElnolorExamplesDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ElnolorExamplesDialog))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.pictExample = New System.Windows.Forms.PictureBox()
        CType(Me.pictExample, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(395, 291)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pictExample
        '
        Me.pictExample.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pictExample.Image = My.Resources.Resources.BB_450
        Me.pictExample.Location = New System.Drawing.Point(0, 0)
        Me.pictExample.Name = "pictExample"
        Me.pictExample.Size = New System.Drawing.Size(448, 283)
        Me.pictExample.TabIndex = 2
        Me.pictExample.TabStop = False
        '
        'ElnolorExamplesDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 283)
        Me.Controls.Add(Me.pictExample)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ElnolorExamplesDialog"
        Me.Text = "Elnolor type keuze"
        Me.TopMost = True
        CType(Me.pictExample, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pictExample As System.Windows.Forms.PictureBox
End Class
