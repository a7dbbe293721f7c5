<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEULA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEULA))
        Me.btnEULADisagree = New System.Windows.Forms.Button()
        Me.btnEULAAgree = New System.Windows.Forms.Button()
        Me.chkDisableEULA = New System.Windows.Forms.CheckBox()
        Me.chkEULAAgree = New System.Windows.Forms.CheckBox()
        Me.lblEULA = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnEULADisagree
        '
        Me.btnEULADisagree.Location = New System.Drawing.Point(277, 329)
        Me.btnEULADisagree.Name = "btnEULADisagree"
        Me.btnEULADisagree.Size = New System.Drawing.Size(137, 23)
        Me.btnEULADisagree.TabIndex = 9
        Me.btnEULADisagree.Text = "&No thanks, I'm out!"
        Me.btnEULADisagree.UseVisualStyleBackColor = True
        '
        'btnEULAAgree
        '
        Me.btnEULAAgree.Location = New System.Drawing.Point(116, 329)
        Me.btnEULAAgree.Name = "btnEULAAgree"
        Me.btnEULAAgree.Size = New System.Drawing.Size(137, 23)
        Me.btnEULAAgree.TabIndex = 8
        Me.btnEULAAgree.Text = "&Agree"
        Me.btnEULAAgree.UseVisualStyleBackColor = True
        '
        'chkDisableEULA
        '
        Me.chkDisableEULA.AutoSize = True
        Me.chkDisableEULA.Location = New System.Drawing.Point(15, 288)
        Me.chkDisableEULA.Name = "chkDisableEULA"
        Me.chkDisableEULA.Size = New System.Drawing.Size(133, 17)
        Me.chkDisableEULA.TabIndex = 7
        Me.chkDisableEULA.Text = "Do not show at startup"
        Me.chkDisableEULA.UseVisualStyleBackColor = True
        '
        'chkEULAAgree
        '
        Me.chkEULAAgree.AutoSize = True
        Me.chkEULAAgree.Location = New System.Drawing.Point(15, 265)
        Me.chkEULAAgree.Name = "chkEULAAgree"
        Me.chkEULAAgree.Size = New System.Drawing.Size(185, 17)
        Me.chkEULAAgree.TabIndex = 6
        Me.chkEULAAgree.Text = "I agree to the above terms of use."
        Me.chkEULAAgree.UseVisualStyleBackColor = True
        '
        'lblEULA
        '
        Me.lblEULA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEULA.Location = New System.Drawing.Point(12, 9)
        Me.lblEULA.Name = "lblEULA"
        Me.lblEULA.Size = New System.Drawing.Size(506, 244)
        Me.lblEULA.TabIndex = 5
        Me.lblEULA.Text = resources.GetString("lblEULA.Text")
        '
        'frmEULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 361)
        Me.Controls.Add(Me.btnEULADisagree)
        Me.Controls.Add(Me.btnEULAAgree)
        Me.Controls.Add(Me.chkDisableEULA)
        Me.Controls.Add(Me.chkEULAAgree)
        Me.Controls.Add(Me.lblEULA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Conan Admin Tool (CAT) End User License Agreement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnEULADisagree As Button
    Friend WithEvents btnEULAAgree As Button
    Friend WithEvents chkDisableEULA As CheckBox
    Friend WithEvents chkEULAAgree As CheckBox
    Friend WithEvents lblEULA As Label
End Class
