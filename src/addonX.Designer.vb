<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addonX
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
        Me.bText = New System.Windows.Forms.TextBox()
        Me.bModels = New System.Windows.Forms.TextBox()
        Me.bMeta = New System.Windows.Forms.TextBox()
        Me.bCommand = New System.Windows.Forms.TextBox()
        Me.lblVehicle = New System.Windows.Forms.Label()
        Me.lblMeta = New System.Windows.Forms.Label()
        Me.lblWatermark = New System.Windows.Forms.Label()
        Me.bCreateVehicles = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'bText
        '
        Me.bText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bText.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bText.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bText.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bText.Location = New System.Drawing.Point(0, 0)
        Me.bText.Name = "bText"
        Me.bText.ReadOnly = True
        Me.bText.Size = New System.Drawing.Size(869, 21)
        Me.bText.TabIndex = 4
        Me.bText.Text = "Drop yft, ytd and xml files into the left panel and meta files into the right pan" &
    "el."
        Me.bText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bModels
        '
        Me.bModels.AllowDrop = True
        Me.bModels.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bModels.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bModels.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bModels.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bModels.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bModels.Location = New System.Drawing.Point(0, 38)
        Me.bModels.Multiline = True
        Me.bModels.Name = "bModels"
        Me.bModels.Size = New System.Drawing.Size(434, 149)
        Me.bModels.TabIndex = 5
        '
        'bMeta
        '
        Me.bMeta.AllowDrop = True
        Me.bMeta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMeta.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bMeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bMeta.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bMeta.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bMeta.Location = New System.Drawing.Point(433, 38)
        Me.bMeta.Multiline = True
        Me.bMeta.Name = "bMeta"
        Me.bMeta.Size = New System.Drawing.Size(436, 149)
        Me.bMeta.TabIndex = 6
        '
        'bCommand
        '
        Me.bCommand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bCommand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bCommand.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bCommand.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bCommand.Location = New System.Drawing.Point(0, 186)
        Me.bCommand.Name = "bCommand"
        Me.bCommand.Size = New System.Drawing.Size(869, 21)
        Me.bCommand.TabIndex = 7
        Me.bCommand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVehicle
        '
        Me.lblVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVehicle.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.lblVehicle.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehicle.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblVehicle.Location = New System.Drawing.Point(0, 20)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.Size = New System.Drawing.Size(434, 18)
        Me.lblVehicle.TabIndex = 8
        Me.lblVehicle.Text = ".YFT   .YTD   .XML"
        Me.lblVehicle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMeta
        '
        Me.lblMeta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMeta.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.lblMeta.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeta.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMeta.Location = New System.Drawing.Point(434, 20)
        Me.lblMeta.Name = "lblMeta"
        Me.lblMeta.Size = New System.Drawing.Size(435, 18)
        Me.lblMeta.TabIndex = 9
        Me.lblMeta.Text = ".META"
        Me.lblMeta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWatermark
        '
        Me.lblWatermark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblWatermark.AutoSize = True
        Me.lblWatermark.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.lblWatermark.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWatermark.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWatermark.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblWatermark.Location = New System.Drawing.Point(0, 209)
        Me.lblWatermark.Name = "lblWatermark"
        Me.lblWatermark.Size = New System.Drawing.Size(94, 15)
        Me.lblWatermark.TabIndex = 10
        Me.lblWatermark.Text = "Creator: Fenravio_"
        Me.lblWatermark.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bCreateVehicles
        '
        Me.bCreateVehicles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCreateVehicles.AutoSize = True
        Me.bCreateVehicles.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bCreateVehicles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCreateVehicles.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCreateVehicles.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bCreateVehicles.Location = New System.Drawing.Point(742, 208)
        Me.bCreateVehicles.Name = "bCreateVehicles"
        Me.bCreateVehicles.Size = New System.Drawing.Size(127, 15)
        Me.bCreateVehicles.TabIndex = 11
        Me.bCreateVehicles.Text = "Create ""Vehicles"" folder"
        Me.bCreateVehicles.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.bCreateVehicles.Visible = False
        '
        'addonX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(869, 225)
        Me.Controls.Add(Me.bCreateVehicles)
        Me.Controls.Add(Me.lblWatermark)
        Me.Controls.Add(Me.lblMeta)
        Me.Controls.Add(Me.lblVehicle)
        Me.Controls.Add(Me.bCommand)
        Me.Controls.Add(Me.bMeta)
        Me.Controls.Add(Me.bModels)
        Me.Controls.Add(Me.bText)
        Me.Name = "addonX"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddonX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bText As TextBox
    Friend WithEvents bModels As TextBox
    Friend WithEvents bMeta As TextBox
    Friend WithEvents bCommand As TextBox
    Friend WithEvents lblVehicle As Label
    Friend WithEvents lblMeta As Label
    Friend WithEvents lblWatermark As Label
    Friend WithEvents bCreateVehicles As Label
End Class
