<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450SelectorID
    Inherits LOD450Selector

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
        Me.lblHeight = New Infragistics.Win.Misc.UltraLabel()
        Me.lblLenght = New Infragistics.Win.Misc.UltraLabel()
        Me.lblError = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.lsbLenght = New System.Windows.Forms.ListBox()
        Me.lsbHeight = New System.Windows.Forms.ListBox()
        Me.bsSIASIDock = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsSIASIDock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeight
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.Color.SteelBlue
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHeight.Appearance = Appearance1
        Me.lblHeight.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeight.Location = New System.Drawing.Point(74, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(65, 22)
        Me.lblHeight.TabIndex = 88
        Me.lblHeight.Text = "Hoogte"
        '
        'lblLenght
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblLenght.Appearance = Appearance2
        Me.lblLenght.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblLenght.Location = New System.Drawing.Point(1, 0)
        Me.lblLenght.Name = "lblLenght"
        Me.lblLenght.Size = New System.Drawing.Size(65, 22)
        Me.lblLenght.TabIndex = 87
        Me.lblLenght.Text = "Lengte"
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(180, 36)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(93, 155)
        Me.lblError.TabIndex = 83
        Me.lblError.Text = "error"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect.Enabled = False
        Me.btnSelect.Location = New System.Drawing.Point(180, 1)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(92, 32)
        Me.btnSelect.TabIndex = 81
        Me.btnSelect.Text = "Selecteren"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'lsbLenght
        '
        Me.lsbLenght.FormattingEnabled = True
        Me.lsbLenght.Location = New System.Drawing.Point(1, 22)
        Me.lsbLenght.Name = "lsbLenght"
        Me.lsbLenght.Size = New System.Drawing.Size(65, 173)
        Me.lsbLenght.TabIndex = 79
        '
        'lsbHeight
        '
        Me.lsbHeight.FormattingEnabled = True
        Me.lsbHeight.Location = New System.Drawing.Point(74, 22)
        Me.lsbHeight.Name = "lsbHeight"
        Me.lsbHeight.Size = New System.Drawing.Size(65, 173)
        Me.lsbHeight.TabIndex = 78
        '
        'LOD450SelectorID
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.lblLenght)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lsbLenght)
        Me.Controls.Add(Me.lsbHeight)
        Me.Name = "LOD450SelectorID"
        CType(Me.bsSIASIDock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bsSIASIDock As System.Windows.Forms.BindingSource
    Friend WithEvents lblHeight As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblLenght As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents lsbLenght As System.Windows.Forms.ListBox
    Friend WithEvents lsbHeight As System.Windows.Forms.ListBox

End Class
