<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450SelectorSS
    Inherits CyviZa.LOD450Selector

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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblStrong = New Infragistics.Win.Misc.UltraLabel()
        Me.lblError = New System.Windows.Forms.Label()
        Me.lsbStrong = New System.Windows.Forms.ListBox()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.lblHeight = New Infragistics.Win.Misc.UltraLabel()
        Me.bsCALVANORElnolorSS = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsCALVANORElnolorSS, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblStrong.TabIndex = 88
        Me.lblStrong.Text = "Sterkte"
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(155, 36)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(164, 155)
        Me.lblError.TabIndex = 86
        Me.lblError.Text = "error"
        '
        'lsbStrong
        '
        Me.lsbStrong.FormattingEnabled = True
        Me.lsbStrong.Location = New System.Drawing.Point(1, 22)
        Me.lsbStrong.Name = "lsbStrong"
        Me.lsbStrong.Size = New System.Drawing.Size(65, 173)
        Me.lsbStrong.TabIndex = 85
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect.Enabled = False
        Me.btnSelect.Location = New System.Drawing.Point(155, 1)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(92, 32)
        Me.btnSelect.TabIndex = 84
        Me.btnSelect.Text = "Selecteren"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'txtHeight
        '
        Me.txtHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeight.Location = New System.Drawing.Point(74, 23)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(65, 20)
        Me.txtHeight.TabIndex = 89
        '
        'lblHeight
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHeight.Appearance = Appearance2
        Me.lblHeight.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeight.Location = New System.Drawing.Point(74, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(65, 22)
        Me.lblHeight.TabIndex = 90
        Me.lblHeight.Text = "Hoogte"
        '
        'LOD450SelectorSS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.txtHeight)
        Me.Controls.Add(Me.lblStrong)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.lsbStrong)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "LOD450SelectorSS"
        CType(Me.bsCALVANORElnolorSS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStrong As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents lsbStrong As System.Windows.Forms.ListBox
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents lblHeight As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents bsCALVANORElnolorSS As System.Windows.Forms.BindingSource
End Class
