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
        Me.bO = New System.Windows.Forms.TextBox()
        Me.bP = New System.Windows.Forms.TextBox()
        Me.bI = New System.Windows.Forms.TextBox()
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
        'bO
        '
        Me.bO.AllowDrop = True
        Me.bO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bO.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bO.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bO.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bO.Location = New System.Drawing.Point(0, 38)
        Me.bO.Multiline = True
        Me.bO.Name = "bO"
        Me.bO.Size = New System.Drawing.Size(434, 149)
        Me.bO.TabIndex = 5
        '
        'bP
        '
        Me.bP.AllowDrop = True
        Me.bP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bP.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bP.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bP.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bP.Location = New System.Drawing.Point(433, 38)
        Me.bP.Multiline = True
        Me.bP.Name = "bP"
        Me.bP.Size = New System.Drawing.Size(436, 149)
        Me.bP.TabIndex = 6
        '
        'bI
        '
        Me.bI.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bI.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bI.Font = New System.Drawing.Font("Microsoft New Tai Lue", 8.0!)
        Me.bI.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bI.Location = New System.Drawing.Point(0, 186)
        Me.bI.Name = "bI"
        Me.bI.Size = New System.Drawing.Size(869, 21)
        Me.bI.TabIndex = 7
        Me.bI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Controls.Add(Me.bI)
        Me.Controls.Add(Me.bP)
        Me.Controls.Add(Me.bO)
        Me.Controls.Add(Me.bText)
        Me.Name = "addonX"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddonX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bText As TextBox
    Friend WithEvents bO As TextBox
    Friend WithEvents bP As TextBox
    Friend WithEvents bI As TextBox
    Friend WithEvents lblVehicle As Label
    Friend WithEvents lblMeta As Label
    Friend WithEvents lblWatermark As Label
    Friend WithEvents bCreateVehicles As Label
End Class
