<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CRTBAR
    Inherits VBLibrary.VB6UserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CRTBAR))
        Me.ImageList1 = New VBLibrary.VB6ImageList()
        Me.ImageList1_Control = New System.Windows.Forms.ImageList(Me.components)
        Me.Toolbar1 = New VBLibrary.VB6Toolbar()
        Me.Toolbar1_Control = New System.Windows.Forms.ToolStrip()
        Me.Toolbar1_Button1 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Toolbar1_Button3 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button4 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button5 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button6 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button7 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button8 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Toolbar1_Button10 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button11 = New System.Windows.Forms.ToolStripSeparator()
        Me.Toolbar1_Button12 = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar1_Button13 = New System.Windows.Forms.ToolStripButton()
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolbar1_Control.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageList = Me.ImageList1_Control
        Me.ImageList1.MaskColor = System.Drawing.Color.Silver
        Me.ImageList1.Name = "ImageList1"
        Me.ImageList1.Name6 = "ImageList1"
        Me.ImageList1.ParentForm = CType(Me, VBLibrary.IVB6ComponentContainer)
        '
        'ImageList1_Control
        '
        Me.ImageList1_Control.ImageStream = CType(resources.GetObject("ImageList1_Control.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1_Control.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1_Control.Images.SetKeyName(0, "")
        Me.ImageList1_Control.Images.SetKeyName(1, "")
        Me.ImageList1_Control.Images.SetKeyName(2, "")
        Me.ImageList1_Control.Images.SetKeyName(3, "")
        Me.ImageList1_Control.Images.SetKeyName(4, "")
        Me.ImageList1_Control.Images.SetKeyName(5, "")
        Me.ImageList1_Control.Images.SetKeyName(6, "")
        Me.ImageList1_Control.Images.SetKeyName(7, "")
        Me.ImageList1_Control.Images.SetKeyName(8, "")
        Me.ImageList1_Control.Images.SetKeyName(9, "")
        '
        'Toolbar1
        '
        Me.Toolbar1.ButtonHeight = 539.9434!
        Me.Toolbar1.ButtonWidth = 884.4193!
        Me.Toolbar1.ImageList = Me.ImageList1
        Me.Toolbar1.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(2, 2)
        Me.Toolbar1.ToolStrip = Me.Toolbar1_Control
        '
        'Toolbar1_Control
        '
        Me.Toolbar1_Control.AllowItemReorder = True
        Me.Toolbar1_Control.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Control.ImageList = Me.ImageList1.ImageList
        Me.Toolbar1_Control.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar1_Button1, Me.Toolbar1_Button2, Me.Toolbar1_Button3, Me.Toolbar1_Button4, Me.Toolbar1_Button5, Me.Toolbar1_Button6, Me.Toolbar1_Button7, Me.Toolbar1_Button8, Me.Toolbar1_Button9, Me.Toolbar1_Button10, Me.Toolbar1_Button11, Me.Toolbar1_Button12, Me.Toolbar1_Button13})
        Me.Toolbar1_Control.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar1_Control.Name = "Toolbar1_Control"
        Me.Toolbar1_Control.Size = New System.Drawing.Size(650, 36)
        Me.Toolbar1_Control.TabIndex = 0
        '
        'Toolbar1_Button1
        '
        Me.Toolbar1_Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button1.ImageIndex = 0
        Me.Toolbar1_Button1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button1.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button1.Name = "Toolbar1_Button1"
        Me.Toolbar1_Button1.Size = New System.Drawing.Size(56, 33)
        Me.Toolbar1_Button1.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "SAI" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button1.Text = "     &Sai     "
        Me.Toolbar1_Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button1.ToolTipText = "Encerra"
        '
        'Toolbar1_Button2
        '
        Me.Toolbar1_Button2.AutoSize = False
        Me.Toolbar1_Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button2.Name = "Toolbar1_Button2"
        Me.Toolbar1_Button2.Size = New System.Drawing.Size(7, 36)
        Me.Toolbar1_Button2.Tag = "Style" & Global.Microsoft.VisualBasic.ChrW(13) & "3" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Toolbar1_Button3
        '
        Me.Toolbar1_Button3.Enabled = False
        Me.Toolbar1_Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button3.ImageIndex = 1
        Me.Toolbar1_Button3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button3.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button3.Name = "Toolbar1_Button3"
        Me.Toolbar1_Button3.Size = New System.Drawing.Size(36, 33)
        Me.Toolbar1_Button3.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "INCLUI" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button3.Text = "&Inclui"
        Me.Toolbar1_Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button3.ToolTipText = "Inclui nova ocorrência"
        '
        'Toolbar1_Button4
        '
        Me.Toolbar1_Button4.Enabled = False
        Me.Toolbar1_Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button4.ImageIndex = 2
        Me.Toolbar1_Button4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button4.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button4.Name = "Toolbar1_Button4"
        Me.Toolbar1_Button4.Size = New System.Drawing.Size(35, 33)
        Me.Toolbar1_Button4.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "EDITA" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button4.Text = "&Edita"
        Me.Toolbar1_Button4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button4.ToolTipText = "Altera ocorrência atual"
        '
        'Toolbar1_Button5
        '
        Me.Toolbar1_Button5.Enabled = False
        Me.Toolbar1_Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button5.ImageIndex = 3
        Me.Toolbar1_Button5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button5.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button5.Name = "Toolbar1_Button5"
        Me.Toolbar1_Button5.Size = New System.Drawing.Size(39, 33)
        Me.Toolbar1_Button5.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "EXCLUI" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button5.Text = "E&xclui"
        Me.Toolbar1_Button5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button5.ToolTipText = "Exclui ocorrência atual"
        '
        'Toolbar1_Button6
        '
        Me.Toolbar1_Button6.Enabled = False
        Me.Toolbar1_Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button6.ImageIndex = 4
        Me.Toolbar1_Button6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button6.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button6.Name = "Toolbar1_Button6"
        Me.Toolbar1_Button6.Size = New System.Drawing.Size(38, 33)
        Me.Toolbar1_Button6.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "SALVA" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button6.Text = "Sal&va"
        Me.Toolbar1_Button6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button6.ToolTipText = "Grava ocorrência"
        '
        'Toolbar1_Button7
        '
        Me.Toolbar1_Button7.Enabled = False
        Me.Toolbar1_Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button7.ImageIndex = 5
        Me.Toolbar1_Button7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button7.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button7.Name = "Toolbar1_Button7"
        Me.Toolbar1_Button7.Size = New System.Drawing.Size(50, 33)
        Me.Toolbar1_Button7.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "CANCELA" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button7.Text = "&Cancela"
        Me.Toolbar1_Button7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button7.ToolTipText = "Cancela a operação em curso"
        '
        'Toolbar1_Button8
        '
        Me.Toolbar1_Button8.Enabled = False
        Me.Toolbar1_Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button8.ImageIndex = 9
        Me.Toolbar1_Button8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button8.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button8.Name = "Toolbar1_Button8"
        Me.Toolbar1_Button8.Size = New System.Drawing.Size(58, 33)
        Me.Toolbar1_Button8.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "SELECT" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button8.Text = "Se&leciona"
        Me.Toolbar1_Button8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button8.ToolTipText = "Seleciona uma ocorrência"
        '
        'Toolbar1_Button9
        '
        Me.Toolbar1_Button9.AutoSize = False
        Me.Toolbar1_Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button9.Name = "Toolbar1_Button9"
        Me.Toolbar1_Button9.Size = New System.Drawing.Size(7, 36)
        Me.Toolbar1_Button9.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "IMPSEP" & Global.Microsoft.VisualBasic.ChrW(10) & "Style" & Global.Microsoft.VisualBasic.ChrW(13) & "3" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Toolbar1_Button10
        '
        Me.Toolbar1_Button10.Enabled = False
        Me.Toolbar1_Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button10.ImageIndex = 6
        Me.Toolbar1_Button10.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button10.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button10.Name = "Toolbar1_Button10"
        Me.Toolbar1_Button10.Size = New System.Drawing.Size(47, 33)
        Me.Toolbar1_Button10.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "IMPRIME" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button10.Text = "I&mprime"
        Me.Toolbar1_Button10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button10.ToolTipText = "Chama rotina de impressão"
        '
        'Toolbar1_Button11
        '
        Me.Toolbar1_Button11.AutoSize = False
        Me.Toolbar1_Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button11.Name = "Toolbar1_Button11"
        Me.Toolbar1_Button11.Size = New System.Drawing.Size(7, 36)
        Me.Toolbar1_Button11.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "ORDSEP" & Global.Microsoft.VisualBasic.ChrW(10) & "Style" & Global.Microsoft.VisualBasic.ChrW(13) & "3" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Toolbar1_Button12
        '
        Me.Toolbar1_Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button12.ImageIndex = 7
        Me.Toolbar1_Button12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button12.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button12.Name = "Toolbar1_Button12"
        Me.Toolbar1_Button12.Size = New System.Drawing.Size(44, 33)
        Me.Toolbar1_Button12.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "ORDCOD" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button12.Text = "Có&digo"
        Me.Toolbar1_Button12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button12.ToolTipText = "Ordena pelo código"
        '
        'Toolbar1_Button13
        '
        Me.Toolbar1_Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Toolbar1_Button13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Toolbar1_Button13.ImageIndex = 8
        Me.Toolbar1_Button13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Toolbar1_Button13.ImageTransparentColor = System.Drawing.Color.Silver
        Me.Toolbar1_Button13.Name = "Toolbar1_Button13"
        Me.Toolbar1_Button13.Size = New System.Drawing.Size(39, 33)
        Me.Toolbar1_Button13.Tag = "Key" & Global.Microsoft.VisualBasic.ChrW(13) & "ORDNOME" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Toolbar1_Button13.Text = "&Nome"
        Me.Toolbar1_Button13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Toolbar1_Button13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Toolbar1_Button13.ToolTipText = "Ordena alfabeticamente"
        '
        'CRTBAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.Toolbar1_Control)
        Me.Controls.Add(Me.Toolbar1)
        Me.Name = "CRTBAR"
        Me.Size = New System.Drawing.Size(650, 113)
        CType(Me.ImageList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Toolbar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolbar1_Control.ResumeLayout(False)
        Me.Toolbar1_Control.PerformLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents ImageList1 As VBLibrary.VB6ImageList
    Private WithEvents Toolbar1 As VBLibrary.VB6Toolbar
    Private WithEvents Toolbar1_Control As System.Windows.Forms.ToolStrip
    Private WithEvents Toolbar1_Button1 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents Toolbar1_Button3 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button4 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button5 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button6 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button7 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button8 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button9 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents Toolbar1_Button10 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button11 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents Toolbar1_Button12 As System.Windows.Forms.ToolStripButton
    Private WithEvents Toolbar1_Button13 As System.Windows.Forms.ToolStripButton
    Private WithEvents ImageList1_Control As System.Windows.Forms.ImageList

End Class
