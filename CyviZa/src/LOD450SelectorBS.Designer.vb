<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450SelectorBS
    Inherits CyviZa.LOD450Selector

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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblStrong = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbStrong = New System.Windows.Forms.ListBox()
        Me.lblShear = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbShear = New System.Windows.Forms.ListBox()
        Me.lblHeight = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbHeight = New System.Windows.Forms.ListBox()
        Me.lblError = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.bsCALVANORElnolorBS = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsCALVANORElnolorBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStrong
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.Color.SteelBlue
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblStrong.Appearance = Appearance1
        Me.lblStrong.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblStrong.Location = New System.Drawing.Point(1, 0)
        Me.lblStrong.Name = "lblStrong"
        Me.lblStrong.Size = New System.Drawing.Size(65, 22)
        Me.lblStrong.TabIndex = 0
        Me.lblStrong.Text = "Sterkte"
        '
        'lsbStrong
        '
        Me.lsbStrong.FormattingEnabled = True
        Me.lsbStrong.Location = New System.Drawing.Point(1, 22)
        Me.lsbStrong.Name = "lsbStrong"
        Me.lsbStrong.Size = New System.Drawing.Size(65, 173)
        Me.lsbStrong.TabIndex = 1
        '
        'lblShear
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShear.Appearance = Appearance2
        Me.lblShear.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShear.Location = New System.Drawing.Point(74, 0)
        Me.lblShear.Name = "lblShear"
        Me.lblShear.Size = New System.Drawing.Size(65, 22)
        Me.lblShear.TabIndex = 2
        Me.lblShear.Text = "Dwarskracht"
        '
        'lsbShear
        '
        Me.lsbShear.FormattingEnabled = True
        Me.lsbShear.Location = New System.Drawing.Point(74, 22)
        Me.lsbShear.Name = "lsbShear"
        Me.lsbShear.Size = New System.Drawing.Size(65, 173)
        Me.lsbShear.TabIndex = 3
        '
        'lblHeight
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.Color.SteelBlue
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeight.Appearance = Appearance3
        Me.lblHeight.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeight.Location = New System.Drawing.Point(147, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(65, 22)
        Me.lblHeight.TabIndex = 4
        Me.lblHeight.Text = "Hoogte"
        '
        'lsbHeight
        '
        Me.lsbHeight.FormattingEnabled = True
        Me.lsbHeight.Location = New System.Drawing.Point(147, 22)
        Me.lsbHeight.Name = "lsbHeight"
        Me.lsbHeight.Size = New System.Drawing.Size(65, 173)
        Me.lsbHeight.TabIndex = 5
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(228, 36)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(164, 155)
        Me.lblError.TabIndex = 7
        '
        'btnSelect
        '
        Me.btnSelect.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect.Enabled = False
        Me.btnSelect.Location = New System.Drawing.Point(228, 1)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(92, 32)
        Me.btnSelect.TabIndex = 6
        Me.btnSelect.Text = "Selecteren"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'LOD450SelectorBS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblStrong)
        Me.Controls.Add(Me.lsbStrong)
        Me.Controls.Add(Me.lblShear)
        Me.Controls.Add(Me.lsbShear)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.lsbHeight)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "LOD450SelectorBS"
        CType(Me.bsCALVANORElnolorBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblStrong As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbStrong As System.Windows.Forms.ListBox
    Friend WithEvents lblShear As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbShear As System.Windows.Forms.ListBox
    Friend WithEvents lblHeight As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbHeight As System.Windows.Forms.ListBox
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsCALVANORElnolorBS As System.Windows.Forms.BindingSource
End Class
