<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class about
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(about))
        Me.rtbAbout = New System.Windows.Forms.RichTextBox
        Me.pnlPicture = New System.Windows.Forms.Panel
        Me.rtbPeople = New System.Windows.Forms.RichTextBox
        Me.lilWebsite = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.rtbMe = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rtbAbout
        '
        Me.rtbAbout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbAbout.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtbAbout.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbAbout.Location = New System.Drawing.Point(209, 60)
        Me.rtbAbout.Name = "rtbAbout"
        Me.rtbAbout.ReadOnly = True
        Me.rtbAbout.Size = New System.Drawing.Size(277, 111)
        Me.rtbAbout.TabIndex = 0
        Me.rtbAbout.Text = "Thank You For Using Custom Editon Launcher. I like to thank those that help me be" & _
            "ta test and those who helped me figure out the code."
        '
        'pnlPicture
        '
        Me.pnlPicture.BackgroundImage = CType(resources.GetObject("pnlPicture.BackgroundImage"), System.Drawing.Image)
        Me.pnlPicture.Location = New System.Drawing.Point(3, 1)
        Me.pnlPicture.Name = "pnlPicture"
        Me.pnlPicture.Size = New System.Drawing.Size(200, 261)
        Me.pnlPicture.TabIndex = 1
        '
        'rtbPeople
        '
        Me.rtbPeople.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPeople.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPeople.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtbPeople.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPeople.Location = New System.Drawing.Point(209, 176)
        Me.rtbPeople.Name = "rtbPeople"
        Me.rtbPeople.ReadOnly = True
        Me.rtbPeople.Size = New System.Drawing.Size(277, 88)
        Me.rtbPeople.TabIndex = 2
        Me.rtbPeople.Text = "Sample Helper -Pasing Help" & Global.Microsoft.VisualBasic.ChrW(10) & "Other Helper-Helping me further with parsing" & Global.Microsoft.VisualBasic.ChrW(10) & "And all thos" & _
            "e who tested my program." & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lilWebsite
        '
        Me.lilWebsite.AutoSize = True
        Me.lilWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lilWebsite.Location = New System.Drawing.Point(240, 243)
        Me.lilWebsite.Name = "lilWebsite"
        Me.lilWebsite.Size = New System.Drawing.Size(185, 25)
        Me.lilWebsite.TabIndex = 3
        Me.lilWebsite.TabStop = True
        Me.lilWebsite.Text = "Kororigaming.example"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(73, 287)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(333, 36)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'rtbMe
        '
        Me.rtbMe.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMe.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtbMe.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMe.Location = New System.Drawing.Point(245, 1)
        Me.rtbMe.Name = "rtbMe"
        Me.rtbMe.ReadOnly = True
        Me.rtbMe.Size = New System.Drawing.Size(197, 53)
        Me.rtbMe.TabIndex = 5
        Me.rtbMe.Text = "Made By Pririlin"
        '
        'about
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(484, 348)
        Me.Controls.Add(Me.rtbMe)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lilWebsite)
        Me.Controls.Add(Me.rtbPeople)
        Me.Controls.Add(Me.pnlPicture)
        Me.Controls.Add(Me.rtbAbout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "about"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ABOUT THIS PROGRAM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rtbAbout As System.Windows.Forms.RichTextBox
    Friend WithEvents pnlPicture As System.Windows.Forms.Panel
    Friend WithEvents rtbPeople As System.Windows.Forms.RichTextBox
    Friend WithEvents lilWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rtbMe As System.Windows.Forms.RichTextBox
End Class
