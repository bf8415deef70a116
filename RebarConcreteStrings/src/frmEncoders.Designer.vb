<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEncoders
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEncoders))
        Me.lvEncoders = New System.Windows.Forms.ListView
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.PanelButtons = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.BtnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BtnApply = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.BorderButton1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.BorderButton2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.BtnGo = New ComponentFactory.Krypton.Toolkit.KryptonButton
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.PanelButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvEncoders
        '
        Me.lvEncoders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvEncoders.Dock = System.Windows.Forms.DockStyle.Top
        Me.lvEncoders.FullRowSelect = True
        Me.lvEncoders.Location = New System.Drawing.Point(5, 5)
        Me.lvEncoders.MultiSelect = False
        Me.lvEncoders.Name = "lvEncoders"
        Me.lvEncoders.Size = New System.Drawing.Size(431, 388)
        Me.lvEncoders.TabIndex = 1
        Me.lvEncoders.UseCompatibleStateImageBehavior = False
        Me.lvEncoders.View = System.Windows.Forms.View.Details
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.PanelButtons)
        Me.pnlMain.Controls.Add(Me.lvEncoders)
        Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMain.Location = New System.Drawing.Point(0, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlMain.Size = New System.Drawing.Size(441, 457)
        Me.pnlMain.StateCommon.Color2 = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlMain.StateCommon.ColorStyle = CType(12, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.pnlMain.TabIndex = 14
        '
        'PanelButtons
        '
        Me.PanelButtons.Controls.Add(Me.BtnGo)
        Me.PanelButtons.Controls.Add(Me.BorderButton2)
        Me.PanelButtons.Controls.Add(Me.BtnApply)
        Me.PanelButtons.Controls.Add(Me.BorderButton1)
        Me.PanelButtons.Controls.Add(Me.BtnCancel)
        Me.PanelButtons.Location = New System.Drawing.Point(51, 402)
        Me.PanelButtons.Name = "PanelButtons"
        Me.PanelButtons.Size = New System.Drawing.Size(343, 44)
        Me.PanelButtons.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.PanelButtons.TabIndex = 4
        '
        'BtnCancel
        '
        Me.BtnCancel.Dock = System.Windows.Forms.DockStyle.Left
        Me.BtnCancel.Location = New System.Drawing.Point(0, 0)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(112, 44)
        Me.BtnCancel.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.BtnCancel.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnCancel.StateCommon.Border.Rounding = 5
        Me.BtnCancel.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.Values.ExtraText = ""
        Me.BtnCancel.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.BtnCancel.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.BtnCancel.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.BtnCancel.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.BtnCancel.Values.Text = "Cancel"
        '
        'BtnApply
        '
        Me.BtnApply.Dock = System.Windows.Forms.DockStyle.Left
        Me.BtnApply.Location = New System.Drawing.Point(113, 0)
        Me.BtnApply.Name = "BtnApply"
        Me.BtnApply.Size = New System.Drawing.Size(112, 44)
        Me.BtnApply.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.BtnApply.StateCommon.Border.DrawBorders = CType((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnApply.StateCommon.Border.Rounding = 5
        Me.BtnApply.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApply.TabIndex = 5
        Me.BtnApply.Text = "Apply"
        Me.BtnApply.Values.ExtraText = ""
        Me.BtnApply.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.BtnApply.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.BtnApply.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.BtnApply.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.BtnApply.Values.Text = "Apply"
        '
        'BorderButton1
        '
        Me.BorderButton1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BorderButton1.Location = New System.Drawing.Point(112, 0)
        Me.BorderButton1.Name = "BorderButton1"
        Me.BorderButton1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.BorderButton1.Size = New System.Drawing.Size(1, 44)
        Me.BorderButton1.StateCommon.Color1 = System.Drawing.Color.Black
        Me.BorderButton1.TabIndex = 6
        Me.BorderButton1.Text = "KryptonBorderEdge1"
        '
        'BorderButton2
        '
        Me.BorderButton2.Dock = System.Windows.Forms.DockStyle.Left
        Me.BorderButton2.Location = New System.Drawing.Point(225, 0)
        Me.BorderButton2.Name = "BorderButton2"
        Me.BorderButton2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.BorderButton2.Size = New System.Drawing.Size(1, 44)
        Me.BorderButton2.StateCommon.Color1 = System.Drawing.Color.Black
        Me.BorderButton2.TabIndex = 7
        Me.BorderButton2.Text = "KryptonBorderEdge2"
        '
        'BtnGo
        '
        Me.BtnGo.Dock = System.Windows.Forms.DockStyle.Left
        Me.BtnGo.Location = New System.Drawing.Point(226, 0)
        Me.BtnGo.Name = "BtnGo"
        Me.BtnGo.Size = New System.Drawing.Size(112, 44)
        Me.BtnGo.StateCommon.Border.Color1 = System.Drawing.Color.Black
        Me.BtnGo.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right)), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.BtnGo.StateCommon.Border.Rounding = 5
        Me.BtnGo.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGo.TabIndex = 8
        Me.BtnGo.Text = "Go!"
        Me.BtnGo.Values.ExtraText = ""
        Me.BtnGo.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.BtnGo.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.BtnGo.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.BtnGo.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.BtnGo.Values.Text = "Go!"
        '
        'FrmEncoders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 457)
        Me.Controls.Add(Me.pnlMain)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEncoders"
        Me.ShowInTaskbar = False
        Me.Text = "Select Encoding"
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        CType(Me.PanelButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelButtons.ResumeLayout(False)
        Me.PanelButtons.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvEncoders As System.Windows.Forms.ListView
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents PanelButtons As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents BtnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BtnGo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BorderButton2 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents BtnApply As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BorderButton1 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
End Class
