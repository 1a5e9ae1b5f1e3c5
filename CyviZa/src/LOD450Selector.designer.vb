<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LOD450Selector
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.dsElnolor = New CyviZa.ElnolorDataSet()
        Me.erp = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.dsElnolor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.erp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsElnolor
        '
        Me.dsElnolor.DataSetName = "ElnolorDataSet"
        Me.dsElnolor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'erp
        '
        Me.erp.ContainerControl = Me
        '
        'LOD450Selector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "LOD450Selector"
        Me.Size = New System.Drawing.Size(760, 195)
        CType(Me.dsElnolor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.erp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dsElnolor As ElnolorDataSet
    Friend WithEvents erp As ErrorProvider
End Class
