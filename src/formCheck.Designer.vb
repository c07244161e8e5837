<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formCheck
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formCheck))
        Me.bOK = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.bResource = New System.Windows.Forms.TextBox()
        Me.bInfo = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Location = New System.Drawing.Point(679, 436)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(115, 28)
        Me.bOK.TabIndex = 9
        Me.bOK.Text = "OK"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bResource
        '
        Me.bResource.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bResource.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.bResource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bResource.Font = New System.Drawing.Font("Consolas", 8.0!)
        Me.bResource.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bResource.Location = New System.Drawing.Point(12, 62)
        Me.bResource.Multiline = True
        Me.bResource.Name = "bResource"
        Me.bResource.Size = New System.Drawing.Size(781, 366)
        Me.bResource.TabIndex = 12
        Me.bResource.Text = resources.GetString("bResource.Text")
        '
        'bInfo
        '
        Me.bInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bInfo.Location = New System.Drawing.Point(12, 12)
        Me.bInfo.Multiline = True
        Me.bInfo.Name = "bInfo"
        Me.bInfo.Size = New System.Drawing.Size(781, 44)
        Me.bInfo.TabIndex = 13
        Me.bInfo.Text = "Check the files you've added and remove the ones that do not match from the corres" &
    "ponding lines." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Take your time, and follow instructio" &
    "ns from the readme if you're confused."
        '
        'formCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 474)
        Me.Controls.Add(Me.bInfo)
        Me.Controls.Add(Me.bResource)
        Me.Controls.Add(Me.bOK)
        Me.Font = New System.Drawing.Font("Microsoft New Tai Lue", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "formCheck"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Meta Files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents bOK As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents bResource As TextBox
    Friend WithEvents bInfo As TextBox
End Class
