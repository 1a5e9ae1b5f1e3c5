<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450Dialog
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
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraExplorerBarGroup1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem1 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem5 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarGroup2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem12 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem2 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarGroup3 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem6 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem7 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem8 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarItem9 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim UltraExplorerBarGroup4 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup()
        Dim UltraExplorerBarItem10 As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.True)
        Dim Band1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CALVANORElnolor", -1)
        Dim Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Type")
        Dim Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MainType")
        Dim Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubType_old")
        Dim Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubType")
        Dim Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Thickness")
        Dim Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Implementation")
        Dim Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CV")
        Dim Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Shear")
        Dim Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Height")
        Dim Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IkLength")
        Dim Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FireClass")
        Dim Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IDockType")
        Dim Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatNr")
        Dim Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Stongness")
        Dim Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RFAFile")
        Dim Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImageFile")
        Dim Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Err")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Band2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SelectedIK", -1)
        Dim Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MatNumber")
        Dim Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IKType")
        Dim Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RFAFile")
        Dim Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ImageFile")
        Dim Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_SelectedIK_IKParam")
        Dim Column24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remove", 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LOD450Dialog))
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnImport = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnKeuze = New System.Windows.Forms.Button()
        Me.uexp = New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar()
        Me.txtMatNumber = New System.Windows.Forms.TextBox()
        Me.lblIsokorbType = New System.Windows.Forms.Label()
        Me.ugTemp = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.bsCALVANORElnolor = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsElnolor = New CyviZa.ElnolorDataSet()
        Me.uttm = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.lblTemp = New System.Windows.Forms.Label()
        Me.pnlPreview = New System.Windows.Forms.Panel()
        Me.pictIsokorb = New System.Windows.Forms.PictureBox()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.ugSelection = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.pictLogo = New System.Windows.Forms.PictureBox()
        Me.btnMatNr = New System.Windows.Forms.Button()
        Me.moSelectorBB = New CyviZa.LOD450SelectorBB()
        Me.moSelectorSS = New CyviZa.LOD450SelectorSS()
        Me.moSelectorBS = New CyviZa.LOD450SelectorBS()
        Me.moSelectorID = New CyviZa.LOD450SelectorID()
        CType(Me.uexp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCALVANORElnolor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsElnolor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPreview.SuspendLayout()
        CType(Me.pictIsokorb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnImport
        '
        Me.btnImport.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnImport.BackColor = System.Drawing.SystemColors.Control
        Me.btnImport.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Location = New System.Drawing.Point(734, 489)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(92, 32)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "Importeren"
        Me.btnImport.UseVisualStyleBackColor = True
        Me.btnImport.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.Location = New System.Drawing.Point(839, 489)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 32)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Annuleren"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnKeuze
        '
        Me.btnKeuze.Enabled = False
        Me.btnKeuze.Location = New System.Drawing.Point(12, 489)
        Me.btnKeuze.Name = "btnKeuze"
        Me.btnKeuze.Size = New System.Drawing.Size(152, 32)
        Me.btnKeuze.TabIndex = 2
        Me.btnKeuze.Text = "Elnolor type keuze"
        Me.btnKeuze.UseVisualStyleBackColor = True
        '
        'uexp
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.ImageHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextHAlignAsString = "Left"
        Me.uexp.Appearance = Appearance1
        UltraExplorerBarGroup1.Expanded = False
        UltraExplorerBarItem1.Key = "typeK"
        UltraExplorerBarItem1.Text = "Type K"
        UltraExplorerBarItem1.ToolTipText = "Moment en dwarskracht verbindingen"
        UltraExplorerBarItem3.Checked = True
        UltraExplorerBarItem3.Key = "typeQ"
        UltraExplorerBarItem3.Text = "Type Q "
        UltraExplorerBarItem3.ToolTipText = "Dwarskracht verbindingen"
        UltraExplorerBarItem4.Key = "typeQQ"
        UltraExplorerBarItem4.Text = "Type Q+Q"
        UltraExplorerBarItem4.ToolTipText = "Dwarskracht twee richtingen"
        UltraExplorerBarItem5.Key = "typeD"
        UltraExplorerBarItem5.Text = "Type D"
        UltraExplorerBarItem5.ToolTipText = "Moment en dwarskracht twee richtingen"
        UltraExplorerBarGroup1.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem1, UltraExplorerBarItem3, UltraExplorerBarItem4, UltraExplorerBarItem5})
        UltraExplorerBarGroup1.Key = "groupBB"
        UltraExplorerBarGroup1.Text = "Beton - Beton"
        UltraExplorerBarItem12.Key = "typeKS"
        UltraExplorerBarItem12.Text = "Type KS"
        UltraExplorerBarItem12.ToolTipText = "Moment en dwarskracht verbindingen"
        UltraExplorerBarItem2.Key = "typeQS"
        UltraExplorerBarItem2.Text = "Type QS"
        UltraExplorerBarItem2.ToolTipText = "Dwarskracht verbindingen"
        UltraExplorerBarGroup2.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem12, UltraExplorerBarItem2})
        UltraExplorerBarGroup2.Key = "groupBS"
        UltraExplorerBarGroup2.Text = "Beton - Staal"
        UltraExplorerBarItem6.Key = "typeKST"
        UltraExplorerBarItem6.Text = "Type KST"
        UltraExplorerBarItem6.ToolTipText = "Moment en dwarskracht verbindingen"
        UltraExplorerBarItem7.Key = "typeQST"
        UltraExplorerBarItem7.Text = "Type QST"
        UltraExplorerBarItem7.ToolTipText = "Dwarskracht verbindingen"
        UltraExplorerBarItem8.Key = "typeZST"
        UltraExplorerBarItem8.Text = "Type ZST"
        UltraExplorerBarItem8.ToolTipText = "Trekkracht en drukkracht verbinding"
        UltraExplorerBarItem9.Key = "typeZQST"
        UltraExplorerBarItem9.Text = "Type ZQST"
        UltraExplorerBarItem9.ToolTipText = "Trekkracht, drukkracht en dwarskracht verbinding "
        UltraExplorerBarGroup3.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem6, UltraExplorerBarItem7, UltraExplorerBarItem8, UltraExplorerBarItem9})
        UltraExplorerBarGroup3.Key = "groupSS"
        UltraExplorerBarGroup3.Text = "Staal - Staal"
        UltraExplorerBarItem10.Key = "typeID1"
        UltraExplorerBarItem10.Text = "Type 1"
        UltraExplorerBarItem10.ToolTipText = "IDock element type 1"
        UltraExplorerBarGroup4.Items.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarItem() {UltraExplorerBarItem10})
        UltraExplorerBarGroup4.Key = "groupID"
        UltraExplorerBarGroup4.Text = "IDock"
        Me.uexp.Groups.AddRange(New Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarGroup() {UltraExplorerBarGroup1, UltraExplorerBarGroup2, UltraExplorerBarGroup3, UltraExplorerBarGroup4})
        Me.uexp.GroupSettings.AllowDrag = Infragistics.Win.DefaultableBoolean.[False]
        Me.uexp.GroupSettings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        Me.uexp.GroupSettings.AllowItemDrop = Infragistics.Win.DefaultableBoolean.[False]
        Me.uexp.GroupSettings.AllowItemUncheck = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uexp.GroupSettings.AppearancesSmall.SelectedHeaderAppearance = Appearance26
        Me.uexp.ItemSettings.AllowDragCopy = Infragistics.Win.UltraWinExplorerBar.ItemDragStyle.None
        Me.uexp.ItemSettings.AllowDragMove = Infragistics.Win.UltraWinExplorerBar.ItemDragStyle.None
        Me.uexp.ItemSettings.AllowEdit = Infragistics.Win.DefaultableBoolean.[False]
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance21.FontData.BoldAsString = "True"
        Me.uexp.ItemSettings.AppearancesSmall.ActiveAppearance = Appearance21
        Appearance22.Image = My.Resources.Resources.Info
        Appearance22.ImageHAlign = Infragistics.Win.HAlign.Right
        Me.uexp.ItemSettings.AppearancesSmall.Appearance = Appearance22
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.uexp.ItemSettings.AppearancesSmall.HotTrackAppearance = Appearance23
        Me.uexp.ItemSettings.ShowToolTips = Infragistics.Win.DefaultableBoolean.[False]
        Me.uexp.Location = New System.Drawing.Point(13, 63)
        Me.uexp.Name = "uexp"
        Me.uexp.NavigationOverflowButtonAreaVisible = False
        Me.uexp.Size = New System.Drawing.Size(152, 404)
        Me.uexp.Style = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarStyle.Toolbox
        Me.uexp.TabIndex = 3
        ultraToolTipInfo1.Enabled = Infragistics.Win.DefaultableBoolean.True
        Me.uttm.SetUltraToolTip(Me.uexp, ultraToolTipInfo1)
        Me.uexp.ViewStyle = Infragistics.Win.UltraWinExplorerBar.UltraExplorerBarViewStyle.Office2007
        '
        'txtMatNumber
        '
        Me.txtMatNumber.Location = New System.Drawing.Point(323, 23)
        Me.txtMatNumber.Name = "txtMatNumber"
        Me.txtMatNumber.Size = New System.Drawing.Size(137, 20)
        Me.txtMatNumber.TabIndex = 5
        '
        'lblIsokorbType
        '
        Me.lblIsokorbType.BackColor = System.Drawing.SystemColors.Control
        Me.lblIsokorbType.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblIsokorbType.ForeColor = System.Drawing.Color.Black
        Me.lblIsokorbType.Location = New System.Drawing.Point(0, 150)
        Me.lblIsokorbType.Name = "lblIsokorbType"
        Me.lblIsokorbType.Size = New System.Drawing.Size(241, 39)
        Me.lblIsokorbType.TabIndex = 26
        Me.lblIsokorbType.Text = " "
        Me.lblIsokorbType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ugTemp
        '
        Me.ugTemp.DataSource = Me.bsCALVANORElnolor
        Me.ugTemp.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Column1.Header.VisiblePosition = 0
        Column1.Width = 9
        Column2.Header.VisiblePosition = 1
        Column2.Width = 28
        Column5.Header.VisiblePosition = 2
        Column5.Width = 65
        Column6.Header.VisiblePosition = 3
        Column6.Width = 28
        Column7.Header.VisiblePosition = 4
        Column7.Width = 23
        Column8.Header.VisiblePosition = 6
        Column8.Width = 65
        Column9.Header.VisiblePosition = 5
        Column9.Width = 28
        Column10.Header.VisiblePosition = 9
        Column10.Width = 65
        Column11.Header.VisiblePosition = 7
        Column11.Width = 23
        Column12.Header.VisiblePosition = 8
        Column12.Width = 17
        Column13.Header.VisiblePosition = 10
        Column13.Width = 28
        Column14.Header.VisiblePosition = 11
        Column14.Width = 20
        Column15.Header.VisiblePosition = 12
        Column15.Width = 28
        Column16.Header.VisiblePosition = 13
        Column16.Width = 20
        Column17.Header.VisiblePosition = 14
        Column17.Width = 28
        Column18.Header.VisiblePosition = 15
        Column18.Width = 28
        Column19.Header.VisiblePosition = 16
        Column19.Width = 35
        Band1.Columns.AddRange(New Object() {Column1, Column2, Column5, Column6, Column7, Column8, Column9, Column10, Column11, Column12, Column13, Column14, Column15, Column16, Column17, Column18, Column19})
        Me.ugTemp.DisplayLayout.BandsSerializer.Add(Band1)
        Me.ugTemp.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugTemp.Location = New System.Drawing.Point(13, 536)
        Me.ugTemp.Name = "ugTemp"
        Me.ugTemp.Size = New System.Drawing.Size(559, 98)
        Me.ugTemp.TabIndex = 29
        Me.ugTemp.Text = "Selected"
        '
        'bsCALVANORElnolor
        '
        Me.bsCALVANORElnolor.DataMember = "CALVANORElnolor"
        Me.bsCALVANORElnolor.DataSource = Me.dsElnolor
        '
        'dsElnolor
        '
        Me.dsElnolor.DataSetName = "ElnolorDataSet"
        Me.dsElnolor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'uttm
        '
        Me.uttm.ContainingControl = Me
        Me.uttm.DisplayStyle = Infragistics.Win.ToolTipDisplayStyle.BalloonTip
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTemp.Location = New System.Drawing.Point(750, 330)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(0, 13)
        Me.lblTemp.TabIndex = 39
        '
        'pnlPreview
        '
        Me.pnlPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPreview.Controls.Add(Me.pictIsokorb)
        Me.pnlPreview.Controls.Add(Me.lblIsokorbType)
        Me.pnlPreview.Controls.Add(Me.UltraLabel1)
        Me.pnlPreview.ForeColor = System.Drawing.Color.SteelBlue
        Me.pnlPreview.Location = New System.Drawing.Point(688, 277)
        Me.pnlPreview.Name = "pnlPreview"
        Me.pnlPreview.Size = New System.Drawing.Size(243, 191)
        Me.pnlPreview.TabIndex = 49
        '
        'pictIsokorb
        '
        Me.pictIsokorb.BackColor = System.Drawing.Color.White
        Me.pictIsokorb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pictIsokorb.Location = New System.Drawing.Point(0, 22)
        Me.pictIsokorb.Name = "pictIsokorb"
        Me.pictIsokorb.Size = New System.Drawing.Size(241, 128)
        Me.pictIsokorb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictIsokorb.TabIndex = 25
        Me.pictIsokorb.TabStop = False
        Me.pictIsokorb.Visible = False
        Me.pictIsokorb.WaitOnLoad = True
        '
        'UltraLabel1
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.Color.SteelBlue
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance2
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(241, 22)
        Me.UltraLabel1.TabIndex = 44
        Me.UltraLabel1.Text = "Voorbeeld"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(216, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Materiaalnummer:"
        '
        'UltraLabel2
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.Color.SteelBlue
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance3
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel2.Location = New System.Drawing.Point(177, 22)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(136, 22)
        Me.UltraLabel2.TabIndex = 55
        Me.UltraLabel2.Text = "Materiaalnummer:"
        '
        'ugSelection
        '
        Me.ugSelection.DataMember = "SelectedIK"
        Me.ugSelection.DataSource = Me.dsElnolor
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.BorderColor = System.Drawing.Color.SteelBlue
        Me.ugSelection.DisplayLayout.Appearance = Appearance27
        Me.ugSelection.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Column4.Header.VisiblePosition = 0
        Column4.Hidden = True
        Column4.Width = 51
        Column20.Header.Caption = "Materiaalnummer"
        Column20.Header.VisiblePosition = 2
        Column20.Width = 147
        Column21.Header.Caption = "Type"
        Column21.Header.VisiblePosition = 1
        Column21.Width = 311
        Column22.Header.VisiblePosition = 3
        Column22.Hidden = True
        Column23.Header.VisiblePosition = 5
        Column23.Hidden = True
        Column3.Header.VisiblePosition = 6
        Column24.ButtonDisplayStyle = Infragistics.Win.UltraWinGrid.ButtonDisplayStyle.Always
        Appearance4.BackColor = System.Drawing.Color.White
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.Image = resources.GetObject("Appearance9.Image")
        Appearance4.ImageHAlign = Infragistics.Win.HAlign.Center
        Column24.CellButtonAppearance = Appearance4
        Column24.Header.Caption = ""
        Column24.Header.VisiblePosition = 4
        Column24.MaxWidth = 24
        Column24.MinWidth = 24
        Column24.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.Button
        Column24.Width = 24
        Band2.Columns.AddRange(New Object() {Column4, Column20, Column21, Column22, Column23, Column3, Column24})
        Me.ugSelection.DisplayLayout.BandsSerializer.Add(Band2)
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.Color.White
        Appearance7.BorderColor2 = System.Drawing.Color.LightSteelBlue
        Me.ugSelection.DisplayLayout.CaptionAppearance = Appearance7
        Me.ugSelection.DisplayLayout.MaxBandDepth = 1
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.BackColor2 = System.Drawing.Color.LightSteelBlue
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance8.TextHAlignAsString = "Left"
        Me.ugSelection.DisplayLayout.Override.HeaderAppearance = Appearance8
        Me.ugSelection.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ugSelection.Location = New System.Drawing.Point(177, 277)
        Me.ugSelection.Name = "ugSelection"
        Me.ugSelection.Size = New System.Drawing.Size(503, 191)
        Me.ugSelection.TabIndex = 4
        Me.ugSelection.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblStart
        '
        Me.lblStart.Image = My.Resources.Resources.arrow1
        Me.lblStart.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblStart.Location = New System.Drawing.Point(174, 63)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(211, 28)
        Me.lblStart.TabIndex = 56
        Me.lblStart.Text = "Please select Elnolor main type to start"
        Me.lblStart.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pictLogo
        '
        Me.pictLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pictLogo.Image = My.Resources.Resources.ixlavio_logo_transp_2
        Me.pictLogo.Location = New System.Drawing.Point(812, 3)
        Me.pictLogo.Name = "pictLogo"
        Me.pictLogo.Size = New System.Drawing.Size(127, 50)
        Me.pictLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictLogo.TabIndex = 8
        Me.pictLogo.TabStop = False
        '
        'btnMatNr
        '
        Me.btnMatNr.Image = My.Resources.Resources.Find
        Me.btnMatNr.Location = New System.Drawing.Point(466, 21)
        Me.btnMatNr.Name = "btnMatNr"
        Me.btnMatNr.Size = New System.Drawing.Size(24, 24)
        Me.btnMatNr.TabIndex = 7
        Me.btnMatNr.UseVisualStyleBackColor = False
        '
        'moSelectorBB
        '
        Me.moSelectorBB.Location = New System.Drawing.Point(177, 63)
        Me.moSelectorBB.Name = "moSelectorBB"
        Me.moSelectorBB.Size = New System.Drawing.Size(760, 195)
        Me.moSelectorBB.TabIndex = 56
        Me.moSelectorBB.Visible = False
        '
        'moSelectorSS
        '
        Me.moSelectorSS.Location = New System.Drawing.Point(177, 63)
        Me.moSelectorSS.Name = "moSelectorSS"
        Me.moSelectorSS.Size = New System.Drawing.Size(760, 195)
        Me.moSelectorSS.TabIndex = 58
        Me.moSelectorSS.Visible = False
        '
        'moSelectorBS
        '
        Me.moSelectorBS.Location = New System.Drawing.Point(177, 63)
        Me.moSelectorBS.Name = "moSelectorBS"
        Me.moSelectorBS.Size = New System.Drawing.Size(760, 195)
        Me.moSelectorBS.TabIndex = 57
        Me.moSelectorBS.Visible = False
        '
        'moSelectorID
        '
        Me.moSelectorID.Location = New System.Drawing.Point(177, 63)
        Me.moSelectorID.Name = "moSelectorID"
        Me.moSelectorID.Size = New System.Drawing.Size(760, 195)
        Me.moSelectorID.TabIndex = 59
        Me.moSelectorID.Visible = False
        '
        'LOD450Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(946, 532)
        Me.Controls.Add(Me.moSelectorBB)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlPreview)
        Me.Controls.Add(Me.lblTemp)
        Me.Controls.Add(Me.ugTemp)
        Me.Controls.Add(Me.pictLogo)
        Me.Controls.Add(Me.btnMatNr)
        Me.Controls.Add(Me.txtMatNumber)
        Me.Controls.Add(Me.ugSelection)
        Me.Controls.Add(Me.uexp)
        Me.Controls.Add(Me.btnKeuze)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.moSelectorSS)
        Me.Controls.Add(Me.moSelectorBS)
        Me.Controls.Add(Me.moSelectorID)
        Me.Controls.Add(Me.lblStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 530)
        Me.Name = "LOD450Dialog"
        Me.Text = "Import Schöck Elnolors (LOD 400)"
        CType(Me.uexp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCALVANORElnolor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsElnolor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPreview.ResumeLayout(False)
        CType(Me.pictIsokorb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnKeuze As System.Windows.Forms.Button
    Friend WithEvents uexp As Infragistics.Win.UltraWinExplorerBar.UltraExplorerBar
    Friend WithEvents ugSelection As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents txtMatNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnMatNr As System.Windows.Forms.Button
    Friend WithEvents pictLogo As System.Windows.Forms.PictureBox
    Friend WithEvents pictIsokorb As System.Windows.Forms.PictureBox
    Friend WithEvents lblIsokorbType As System.Windows.Forms.Label
    Friend WithEvents dsElnolor As ElnolorDataSet
    Friend WithEvents bsCALVANORElnolor As System.Windows.Forms.BindingSource
    Friend WithEvents ugTemp As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents uttm As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents lblTemp As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlPreview As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents moSelectorBB As LOD450SelectorBB
    Friend WithEvents moSelectorSS As LOD450SelectorSS
    Friend WithEvents moSelectorBS As LOD450SelectorBS
    Friend WithEvents moSelectorID As LOD450SelectorID
End Class
