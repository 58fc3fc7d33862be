<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Skins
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PBSkin = New System.Windows.Forms.PictureBox()
        Me.PBSkin1 = New System.Windows.Forms.PictureBox()
        Me.PBSkin2 = New System.Windows.Forms.PictureBox()
        Me.PBSkin3 = New System.Windows.Forms.PictureBox()
        Me.PBSkin4 = New System.Windows.Forms.PictureBox()
        Me.PBSkin5 = New System.Windows.Forms.PictureBox()
        Me.PBSkin6 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PBSkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBSkin6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin2)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin3)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin4)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin5)
        Me.FlowLayoutPanel1.Controls.Add(Me.PBSkin6)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(725, 480)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'PBSkin
        '
        Me.PBSkin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin.Image = My.Resources.Resources.skin
        Me.PBSkin.Location = New System.Drawing.Point(3, 3)
        Me.PBSkin.Name = "PBSkin"
        Me.PBSkin.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin.TabIndex = 0
        Me.PBSkin.TabStop = False
        '
        'PBSkin1
        '
        Me.PBSkin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin1.Image = My.Resources.Resources.skin1
        Me.PBSkin1.Location = New System.Drawing.Point(137, 3)
        Me.PBSkin1.Name = "PBSkin1"
        Me.PBSkin1.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin1.TabIndex = 1
        Me.PBSkin1.TabStop = False
        '
        'PBSkin2
        '
        Me.PBSkin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin2.Image = My.Resources.Resources.skin2
        Me.PBSkin2.Location = New System.Drawing.Point(271, 3)
        Me.PBSkin2.Name = "PBSkin2"
        Me.PBSkin2.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin2.TabIndex = 2
        Me.PBSkin2.TabStop = False
        '
        'PBSkin3
        '
        Me.PBSkin3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin3.Image = My.Resources.Resources.skin3
        Me.PBSkin3.Location = New System.Drawing.Point(405, 3)
        Me.PBSkin3.Name = "PBSkin3"
        Me.PBSkin3.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin3.TabIndex = 3
        Me.PBSkin3.TabStop = False
        '
        'PBSkin4
        '
        Me.PBSkin4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin4.Image = My.Resources.Resources.skin4
        Me.PBSkin4.Location = New System.Drawing.Point(539, 3)
        Me.PBSkin4.Name = "PBSkin4"
        Me.PBSkin4.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin4.TabIndex = 4
        Me.PBSkin4.TabStop = False
        '
        'PBSkin5
        '
        Me.PBSkin5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin5.Image = My.Resources.Resources.skin5
        Me.PBSkin5.Location = New System.Drawing.Point(3, 137)
        Me.PBSkin5.Name = "PBSkin5"
        Me.PBSkin5.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin5.TabIndex = 5
        Me.PBSkin5.TabStop = False
        '
        'PBSkin6
        '
        Me.PBSkin6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBSkin6.Image = My.Resources.Resources.skin6
        Me.PBSkin6.Location = New System.Drawing.Point(137, 137)
        Me.PBSkin6.Name = "PBSkin6"
        Me.PBSkin6.Size = New System.Drawing.Size(128, 128)
        Me.PBSkin6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PBSkin6.TabIndex = 6
        Me.PBSkin6.TabStop = False
        '
        'Skins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(725, 480)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Skins"
        Me.Text = "Workshop"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PBSkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBSkin6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents PBSkin As PictureBox
    Friend WithEvents PBSkin1 As PictureBox
    Friend WithEvents PBSkin2 As PictureBox
    Friend WithEvents PBSkin3 As PictureBox
    Friend WithEvents PBSkin4 As PictureBox
    Friend WithEvents PBSkin5 As PictureBox
    Friend WithEvents PBSkin6 As PictureBox
End Class
