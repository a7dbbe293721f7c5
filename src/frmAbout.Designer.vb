<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.btnDonate = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnShowEULA = New System.Windows.Forms.Button()
        Me.llALVELIAHome = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDonate
        '
        Me.btnDonate.Location = New System.Drawing.Point(102, 443)
        Me.btnDonate.Name = "btnDonate"
        Me.btnDonate.Size = New System.Drawing.Size(75, 23)
        Me.btnDonate.TabIndex = 16
        Me.btnDonate.Text = "&Donate"
        Me.btnDonate.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(246, 317)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'btnShowEULA
        '
        Me.btnShowEULA.Image = CType(resources.GetObject("btnShowEULA.Image"), System.Drawing.Image)
        Me.btnShowEULA.Location = New System.Drawing.Point(243, 443)
        Me.btnShowEULA.Name = "btnShowEULA"
        Me.btnShowEULA.Size = New System.Drawing.Size(28, 23)
        Me.btnShowEULA.TabIndex = 14
        Me.btnShowEULA.UseVisualStyleBackColor = True
        '
        'llALVELIAHome
        '
        Me.llALVELIAHome.ActiveLinkColor = System.Drawing.Color.Blue
        Me.llALVELIAHome.AutoSize = True
        Me.llALVELIAHome.Location = New System.Drawing.Point(73, 418)
        Me.llALVELIAHome.Name = "llALVELIAHome"
        Me.llALVELIAHome.Size = New System.Drawing.Size(130, 13)
        Me.llALVELIAHome.TabIndex = 13
        Me.llALVELIAHome.TabStop = True
        Me.llALVELIAHome.Tag = "http://www.jffgaming.example/#conan-admin-tool-cat.290"
        Me.llALVELIAHome.Text = "WWW.JFFGAMING.EXAMPLE"
        Me.llALVELIAHome.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(50, 396)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(172, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Updates && support can be found at"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(260, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Copyright(C) 2017 BeldeLio && ObveDex(Telviren)"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 43)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Conan Admin Tool (CAT)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(285, 475)
        Me.Controls.Add(Me.btnDonate)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnShowEULA)
        Me.Controls.Add(Me.llALVELIAHome)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About CAT (Conan Admin Tool)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDonate As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnShowEULA As Button
    Friend WithEvents llALVELIAHome As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
End Class
