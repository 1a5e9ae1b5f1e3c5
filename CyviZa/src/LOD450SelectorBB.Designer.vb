<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450SelectorBB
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
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblSubType = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbSubType = New System.Windows.Forms.ListBox()
        Me.lblThickness = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbThickness = New System.Windows.Forms.ListBox()
        Me.lblImplementation = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbImplementation = New System.Windows.Forms.ListBox()
        Me.lblCV = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbCV = New System.Windows.Forms.ListBox()
        Me.lblShear = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbShear = New System.Windows.Forms.ListBox()
        Me.lblHeight = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbHeight = New System.Windows.Forms.ListBox()
        Me.lblFireClass = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbFireClass = New System.Windows.Forms.ListBox()
        Me.lblStrong = New Infragistics.Win.Misc.UltraLabel()
        Me.lsbStrong = New System.Windows.Forms.ListBox()
        Me.lblError = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.bsCALVANORElnolor = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.bsCALVANORElnolor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSubType
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.BorderColor = System.Drawing.Color.SteelBlue
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSubType.Appearance = Appearance1
        Me.lblSubType.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSubType.Location = New System.Drawing.Point(1, 0)
        Me.lblSubType.Name = "lblSubType"
        Me.lblSubType.Size = New System.Drawing.Size(65, 22)
        Me.lblSubType.TabIndex = 0
        Me.lblSubType.Text = "Subtype"
        '
        'lsbSubType
        '
        Me.lsbSubType.FormattingEnabled = True
        Me.lsbSubType.Location = New System.Drawing.Point(1, 22)
        Me.lsbSubType.Name = "lsbSubType"
        Me.lsbSubType.Size = New System.Drawing.Size(65, 173)
        Me.lsbSubType.TabIndex = 1
        '
        'lblThickness
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Appearance2.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblThickness.Appearance = Appearance2
        Me.lblThickness.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblThickness.Location = New System.Drawing.Point(74, 0)
        Me.lblThickness.Name = "lblThickness"
        Me.lblThickness.Size = New System.Drawing.Size(65, 22)
        Me.lblThickness.TabIndex = 2
        Me.lblThickness.Text = "Dikte"
        '
        'lsbThickness
        '
        Me.lsbThickness.FormattingEnabled = True
        Me.lsbThickness.Location = New System.Drawing.Point(74, 22)
        Me.lsbThickness.Name = "lsbThickness"
        Me.lsbThickness.Size = New System.Drawing.Size(65, 173)
        Me.lsbThickness.TabIndex = 3
        '
        'lblImplementation
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.Color.SteelBlue
        Appearance3.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblImplementation.Appearance = Appearance3
        Me.lblImplementation.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblImplementation.Location = New System.Drawing.Point(147, 0)
        Me.lblImplementation.Name = "lblImplementation"
        Me.lblImplementation.Size = New System.Drawing.Size(65, 22)
        Me.lblImplementation.TabIndex = 4
        Me.lblImplementation.Text = "Uitvoering"
        '
        'lsbImplementation
        '
        Me.lsbImplementation.FormattingEnabled = True
        Me.lsbImplementation.Location = New System.Drawing.Point(147, 22)
        Me.lsbImplementation.Name = "lsbImplementation"
        Me.lsbImplementation.Size = New System.Drawing.Size(65, 173)
        Me.lsbImplementation.TabIndex = 5
        '
        'lblCV
        '
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.Color.SteelBlue
        Appearance4.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblCV.Appearance = Appearance4
        Me.lblCV.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblCV.Location = New System.Drawing.Point(220, 0)
        Me.lblCV.Name = "lblCV"
        Me.lblCV.Size = New System.Drawing.Size(65, 22)
        Me.lblCV.TabIndex = 6
        Me.lblCV.Text = "Dekking"
        '
        'lsbCV
        '
        Me.lsbCV.FormattingEnabled = True
        Me.lsbCV.Location = New System.Drawing.Point(220, 22)
        Me.lsbCV.Name = "lsbCV"
        Me.lsbCV.Size = New System.Drawing.Size(65, 173)
        Me.lsbCV.TabIndex = 7
        '
        'lblShear
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.Color.SteelBlue
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShear.Appearance = Appearance5
        Me.lblShear.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShear.Location = New System.Drawing.Point(293, 0)
        Me.lblShear.Name = "lblShear"
        Me.lblShear.Size = New System.Drawing.Size(65, 22)
        Me.lblShear.TabIndex = 8
        Me.lblShear.Text = "Dwarskracht"
        '
        'lsbShear
        '
        Me.lsbShear.FormattingEnabled = True
        Me.lsbShear.Location = New System.Drawing.Point(293, 22)
        Me.lsbShear.Name = "lsbShear"
        Me.lsbShear.Size = New System.Drawing.Size(65, 173)
        Me.lsbShear.TabIndex = 9
        '
        'lblHeight
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance6.BorderColor = System.Drawing.Color.SteelBlue
        Appearance6.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHeight.Appearance = Appearance6
        Me.lblHeight.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeight.Location = New System.Drawing.Point(366, 0)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(65, 22)
        Me.lblHeight.TabIndex = 10
        Me.lblHeight.Text = "Hoogte"
        '
        'lsbHeight
        '
        Me.lsbHeight.FormattingEnabled = True
        Me.lsbHeight.Location = New System.Drawing.Point(366, 22)
        Me.lsbHeight.Name = "lsbHeight"
        Me.lsbHeight.Size = New System.Drawing.Size(65, 173)
        Me.lsbHeight.TabIndex = 11
        '
        'lblFireClass
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.Color.SteelBlue
        Appearance7.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFireClass.Appearance = Appearance7
        Me.lblFireClass.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFireClass.Location = New System.Drawing.Point(439, 0)
        Me.lblFireClass.Name = "lblFireClass"
        Me.lblFireClass.Size = New System.Drawing.Size(65, 22)
        Me.lblFireClass.TabIndex = 12
        Me.lblFireClass.Text = "Brandklasse"
        '
        'lsbFireClass
        '
        Me.lsbFireClass.FormattingEnabled = True
        Me.lsbFireClass.Location = New System.Drawing.Point(439, 22)
        Me.lsbFireClass.Name = "lsbFireClass"
        Me.lsbFireClass.Size = New System.Drawing.Size(65, 173)
        Me.lsbFireClass.TabIndex = 13
        '
        'lblStrong
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.BorderColor = System.Drawing.Color.SteelBlue
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblStrong.Appearance = Appearance8
        Me.lblStrong.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblStrong.Location = New System.Drawing.Point(512, 0)
        Me.lblStrong.Name = "lblStrong"
        Me.lblStrong.Size = New System.Drawing.Size(65, 22)
        Me.lblStrong.TabIndex = 14
        Me.lblStrong.Text = "Sterkte"
        '
        'lsbStrong
        '
        Me.lsbStrong.FormattingEnabled = True
        Me.lsbStrong.Location = New System.Drawing.Point(512, 22)
        Me.lsbStrong.Name = "lsbStrong"
        Me.lsbStrong.Size = New System.Drawing.Size(65, 173)
        Me.lsbStrong.TabIndex = 15
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(593, 36)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(164, 155)
        Me.lblError.TabIndex = 17
        '
        'btnSelect
        '
        Me.btnSelect.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSelect.Enabled = False
        Me.btnSelect.Location = New System.Drawing.Point(593, 1)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(92, 32)
        Me.btnSelect.TabIndex = 16
        Me.btnSelect.Text = "Selecteren"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'LOD450SelectorBB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblSubType)
        Me.Controls.Add(Me.lsbSubType)
        Me.Controls.Add(Me.lblThickness)
        Me.Controls.Add(Me.lsbThickness)
        Me.Controls.Add(Me.lblImplementation)
        Me.Controls.Add(Me.lsbImplementation)
        Me.Controls.Add(Me.lblCV)
        Me.Controls.Add(Me.lsbCV)
        Me.Controls.Add(Me.lblShear)
        Me.Controls.Add(Me.lsbShear)
        Me.Controls.Add(Me.lblHeight)
        Me.Controls.Add(Me.lsbHeight)
        Me.Controls.Add(Me.lblFireClass)
        Me.Controls.Add(Me.lsbFireClass)
        Me.Controls.Add(Me.lblStrong)
        Me.Controls.Add(Me.lsbStrong)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.btnSelect)
        Me.Name = "LOD450SelectorBB"
        CType(Me.bsCALVANORElnolor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblSubType As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbSubType As System.Windows.Forms.ListBox
    Friend WithEvents lblThickness As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbThickness As System.Windows.Forms.ListBox
    Friend WithEvents lblImplementation As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbImplementation As System.Windows.Forms.ListBox
    Friend WithEvents lblCV As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbCV As System.Windows.Forms.ListBox
    Friend WithEvents lblShear As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbShear As System.Windows.Forms.ListBox
    Friend WithEvents lblHeight As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbHeight As System.Windows.Forms.ListBox
    Friend WithEvents lblFireClass As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbFireClass As System.Windows.Forms.ListBox
    Friend WithEvents lblStrong As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lsbStrong As System.Windows.Forms.ListBox
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsCALVANORElnolor As System.Windows.Forms.BindingSource
End Class
