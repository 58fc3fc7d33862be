<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FL))
        Me.TitlebarThing = New System.Windows.Forms.Panel()
        Me.BHide = New System.Windows.Forms.Label()
        Me.BMax = New System.Windows.Forms.Label()
        Me.BHome = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Product1 = New System.Windows.Forms.Panel()
        Me.PBPhysichies2D = New System.Windows.Forms.PictureBox()
        Me.Product2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TitlebarThing.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Product1.SuspendLayout()
        CType(Me.PBPhysichies2D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Product2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TitlebarThing
        '
        Me.TitlebarThing.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TitlebarThing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TitlebarThing.Controls.Add(Me.BHide)
        Me.TitlebarThing.Controls.Add(Me.BMax)
        Me.TitlebarThing.Controls.Add(Me.BHome)
        Me.TitlebarThing.Dock = System.Windows.Forms.DockStyle.Top
        Me.TitlebarThing.Location = New System.Drawing.Point(0, 0)
        Me.TitlebarThing.Name = "TitlebarThing"
        Me.TitlebarThing.Size = New System.Drawing.Size(800, 32)
        Me.TitlebarThing.TabIndex = 0
        '
        'BHide
        '
        Me.BHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHide.AutoSize = True
        Me.BHide.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BHide.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BHide.Location = New System.Drawing.Point(730, -3)
        Me.BHide.Name = "BHide"
        Me.BHide.Size = New System.Drawing.Size(22, 30)
        Me.BHide.TabIndex = 2
        Me.BHide.Text = "_"
        '
        'BMax
        '
        Me.BMax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BMax.AutoSize = True
        Me.BMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BMax.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BMax.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BMax.Location = New System.Drawing.Point(750, 0)
        Me.BMax.Name = "BMax"
        Me.BMax.Size = New System.Drawing.Size(26, 30)
        Me.BMax.TabIndex = 1
        Me.BMax.Text = "∆"
        '
        'BHome
        '
        Me.BHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BHome.AutoSize = True
        Me.BHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BHome.Font = New System.Drawing.Font("Segoe UI Light", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BHome.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BHome.Location = New System.Drawing.Point(773, 0)
        Me.BHome.Name = "BHome"
        Me.BHome.Size = New System.Drawing.Size(25, 30)
        Me.BHome.TabIndex = 0
        Me.BHome.Text = "X"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Product1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Product2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 32)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(800, 451)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'Product1
        '
        Me.Product1.BackColor = System.Drawing.Color.Transparent
        Me.Product1.BackgroundImage = My.Resources.Resources.Physichies_BG
        Me.Product1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Product1.Controls.Add(Me.PBPhysichies2D)
        Me.Product1.Location = New System.Drawing.Point(3, 3)
        Me.Product1.Name = "Product1"
        Me.Product1.Size = New System.Drawing.Size(255, 120)
        Me.Product1.TabIndex = 1
        '
        'PBPhysichies2D
        '
        Me.PBPhysichies2D.BackgroundImage = My.Resources.Resources.smokeglass1
        Me.PBPhysichies2D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBPhysichies2D.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PBPhysichies2D.Image = My.Resources.Resources.Physichies2D
        Me.PBPhysichies2D.Location = New System.Drawing.Point(0, 0)
        Me.PBPhysichies2D.Name = "PBPhysichies2D"
        Me.PBPhysichies2D.Size = New System.Drawing.Size(255, 120)
        Me.PBPhysichies2D.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PBPhysichies2D.TabIndex = 0
        Me.PBPhysichies2D.TabStop = False
        '
        'Product2
        '
        Me.Product2.BackColor = System.Drawing.Color.Transparent
        Me.Product2.BackgroundImage = My.Resources.Resources.FlogOs_BG
        Me.Product2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Product2.Controls.Add(Me.PictureBox1)
        Me.Product2.Location = New System.Drawing.Point(264, 3)
        Me.Product2.Name = "Product2"
        Me.Product2.Size = New System.Drawing.Size(255, 120)
        Me.Product2.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.smokeglass1
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.Flogos
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(255, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'FL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(800, 483)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.TitlebarThing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FL"
        Me.Text = "Raldanix Launcher"
        Me.TitlebarThing.ResumeLayout(False)
        Me.TitlebarThing.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Product1.ResumeLayout(False)
        CType(Me.PBPhysichies2D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Product2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TitlebarThing As Panel
    Friend WithEvents BHome As Label
    Friend WithEvents BHide As Label
    Friend WithEvents BMax As Label
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents PBPhysichies2D As PictureBox
    Friend WithEvents Product1 As Panel
    Friend WithEvents Product2 As Panel
    Friend WithEvents PictureBox1 As PictureBox
End Class
