<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ckbx1 = New System.Windows.Forms.CheckBox()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.ckbx2 = New System.Windows.Forms.CheckBox()
        Me.ckbx3 = New System.Windows.Forms.CheckBox()
        Me.ckbx4 = New System.Windows.Forms.CheckBox()
        Me.ckbx5 = New System.Windows.Forms.CheckBox()
        Me.ckbx6 = New System.Windows.Forms.CheckBox()
        Me.ckbx7 = New System.Windows.Forms.CheckBox()
        Me.ckbx8 = New System.Windows.Forms.CheckBox()
        Me.ckbx9 = New System.Windows.Forms.CheckBox()
        Me.ckbx10 = New System.Windows.Forms.CheckBox()
        Me.ckbx11 = New System.Windows.Forms.CheckBox()
        Me.ckbx12 = New System.Windows.Forms.CheckBox()
        Me.ckbx13 = New System.Windows.Forms.CheckBox()
        Me.ckbx14 = New System.Windows.Forms.CheckBox()
        Me.ckbx15 = New System.Windows.Forms.CheckBox()
        Me.ckbx16 = New System.Windows.Forms.CheckBox()
        Me.ckbx17 = New System.Windows.Forms.CheckBox()
        Me.ckbx18 = New System.Windows.Forms.CheckBox()
        Me.ckbx19 = New System.Windows.Forms.CheckBox()
        Me.ckbx20 = New System.Windows.Forms.CheckBox()
        Me.ckbx21 = New System.Windows.Forms.CheckBox()
        Me.ckbx22 = New System.Windows.Forms.CheckBox()
        Me.ckbx23 = New System.Windows.Forms.CheckBox()
        Me.ckbx24 = New System.Windows.Forms.CheckBox()
        Me.ckbx26 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ckbx25 = New System.Windows.Forms.CheckBox()
        Me.ckbx27 = New System.Windows.Forms.CheckBox()
        Me.ckbx28 = New System.Windows.Forms.CheckBox()
        Me.ckbx29 = New System.Windows.Forms.CheckBox()
        Me.ckbx30 = New System.Windows.Forms.CheckBox()
        Me.ckbx32 = New System.Windows.Forms.CheckBox()
        Me.ckbx31 = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ckbx1
        '
        Me.ckbx1.AutoSize = True
        Me.ckbx1.Location = New System.Drawing.Point(23, 39)
        Me.ckbx1.Name = "ckbx1"
        Me.ckbx1.Size = New System.Drawing.Size(109, 17)
        Me.ckbx1.TabIndex = 0
        Me.ckbx1.Tag = "Test"
        Me.ckbx1.Text = "Amazon Appstore"
        Me.ckbx1.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(325, 390)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(75, 23)
        Me.btn1.TabIndex = 1
        Me.btn1.Text = "Remove"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'ckbx2
        '
        Me.ckbx2.AutoSize = True
        Me.ckbx2.Location = New System.Drawing.Point(23, 72)
        Me.ckbx2.Name = "ckbx2"
        Me.ckbx2.Size = New System.Drawing.Size(123, 17)
        Me.ckbx2.TabIndex = 3
        Me.ckbx2.Text = "Amazon Prime Video"
        Me.ckbx2.UseVisualStyleBackColor = True
        '
        'ckbx3
        '
        Me.ckbx3.AutoSize = True
        Me.ckbx3.Location = New System.Drawing.Point(23, 104)
        Me.ckbx3.Name = "ckbx3"
        Me.ckbx3.Size = New System.Drawing.Size(66, 17)
        Me.ckbx3.TabIndex = 4
        Me.ckbx3.Text = "Freetime"
        Me.ckbx3.UseVisualStyleBackColor = True
        '
        'ckbx4
        '
        Me.ckbx4.AutoSize = True
        Me.ckbx4.Location = New System.Drawing.Point(23, 137)
        Me.ckbx4.Name = "ckbx4"
        Me.ckbx4.Size = New System.Drawing.Size(158, 17)
        Me.ckbx4.TabIndex = 5
        Me.ckbx4.Text = "Amazon Kindle (Newsstand)"
        Me.ckbx4.UseVisualStyleBackColor = True
        '
        'ckbx5
        '
        Me.ckbx5.AutoSize = True
        Me.ckbx5.Location = New System.Drawing.Point(23, 169)
        Me.ckbx5.Name = "ckbx5"
        Me.ckbx5.Size = New System.Drawing.Size(61, 17)
        Me.ckbx5.TabIndex = 6
        Me.ckbx5.Text = "Audible"
        Me.ckbx5.UseVisualStyleBackColor = True
        '
        'ckbx6
        '
        Me.ckbx6.AutoSize = True
        Me.ckbx6.Location = New System.Drawing.Point(23, 201)
        Me.ckbx6.Name = "ckbx6"
        Me.ckbx6.Size = New System.Drawing.Size(88, 17)
        Me.ckbx6.TabIndex = 7
        Me.ckbx6.Text = "Prime Photos"
        Me.ckbx6.UseVisualStyleBackColor = True
        '
        'ckbx7
        '
        Me.ckbx7.AutoSize = True
        Me.ckbx7.Location = New System.Drawing.Point(23, 233)
        Me.ckbx7.Name = "ckbx7"
        Me.ckbx7.Size = New System.Drawing.Size(84, 17)
        Me.ckbx7.TabIndex = 8
        Me.ckbx7.Text = "Silk Browser"
        Me.ckbx7.UseVisualStyleBackColor = True
        '
        'ckbx8
        '
        Me.ckbx8.AutoSize = True
        Me.ckbx8.Location = New System.Drawing.Point(23, 266)
        Me.ckbx8.Name = "ckbx8"
        Me.ckbx8.Size = New System.Drawing.Size(100, 17)
        Me.ckbx8.TabIndex = 9
        Me.ckbx8.Text = "Amazon Games"
        Me.ckbx8.UseVisualStyleBackColor = True
        '
        'ckbx9
        '
        Me.ckbx9.AutoSize = True
        Me.ckbx9.Location = New System.Drawing.Point(23, 298)
        Me.ckbx9.Name = "ckbx9"
        Me.ckbx9.Size = New System.Drawing.Size(78, 17)
        Me.ckbx9.TabIndex = 10
        Me.ckbx9.Text = "Goodreads"
        Me.ckbx9.UseVisualStyleBackColor = True
        '
        'ckbx10
        '
        Me.ckbx10.AutoSize = True
        Me.ckbx10.Location = New System.Drawing.Point(23, 330)
        Me.ckbx10.Name = "ckbx10"
        Me.ckbx10.Size = New System.Drawing.Size(95, 17)
        Me.ckbx10.TabIndex = 11
        Me.ckbx10.Text = "Amazon Offers"
        Me.ckbx10.UseVisualStyleBackColor = True
        '
        'ckbx11
        '
        Me.ckbx11.AutoSize = True
        Me.ckbx11.Location = New System.Drawing.Point(23, 362)
        Me.ckbx11.Name = "ckbx11"
        Me.ckbx11.Size = New System.Drawing.Size(51, 17)
        Me.ckbx11.TabIndex = 12
        Me.ckbx11.Text = "Email"
        Me.ckbx11.UseVisualStyleBackColor = True
        '
        'ckbx12
        '
        Me.ckbx12.AutoSize = True
        Me.ckbx12.Location = New System.Drawing.Point(23, 394)
        Me.ckbx12.Name = "ckbx12"
        Me.ckbx12.Size = New System.Drawing.Size(68, 17)
        Me.ckbx12.TabIndex = 13
        Me.ckbx12.Text = "Calendar"
        Me.ckbx12.UseVisualStyleBackColor = True
        '
        'ckbx13
        '
        Me.ckbx13.AutoSize = True
        Me.ckbx13.Location = New System.Drawing.Point(196, 39)
        Me.ckbx13.Name = "ckbx13"
        Me.ckbx13.Size = New System.Drawing.Size(62, 17)
        Me.ckbx13.TabIndex = 14
        Me.ckbx13.Text = "Camera"
        Me.ckbx13.UseVisualStyleBackColor = True
        '
        'ckbx14
        '
        Me.ckbx14.AutoSize = True
        Me.ckbx14.Location = New System.Drawing.Point(196, 72)
        Me.ckbx14.Name = "ckbx14"
        Me.ckbx14.Size = New System.Drawing.Size(51, 17)
        Me.ckbx14.TabIndex = 15
        Me.ckbx14.Text = "Docs"
        Me.ckbx14.UseVisualStyleBackColor = True
        '
        'ckbx15
        '
        Me.ckbx15.AutoSize = True
        Me.ckbx15.Location = New System.Drawing.Point(196, 104)
        Me.ckbx15.Name = "ckbx15"
        Me.ckbx15.Size = New System.Drawing.Size(68, 17)
        Me.ckbx15.TabIndex = 16
        Me.ckbx15.Text = "Contacts"
        Me.ckbx15.UseVisualStyleBackColor = True
        '
        'ckbx16
        '
        Me.ckbx16.AutoSize = True
        Me.ckbx16.Location = New System.Drawing.Point(196, 137)
        Me.ckbx16.Name = "ckbx16"
        Me.ckbx16.Size = New System.Drawing.Size(93, 17)
        Me.ckbx16.TabIndex = 17
        Me.ckbx16.Text = "Amazon Maps"
        Me.ckbx16.UseVisualStyleBackColor = True
        '
        'ckbx17
        '
        Me.ckbx17.AutoSize = True
        Me.ckbx17.Location = New System.Drawing.Point(196, 169)
        Me.ckbx17.Name = "ckbx17"
        Me.ckbx17.Size = New System.Drawing.Size(73, 17)
        Me.ckbx17.TabIndex = 18
        Me.ckbx17.Text = "Calculator"
        Me.ckbx17.UseVisualStyleBackColor = True
        '
        'ckbx18
        '
        Me.ckbx18.AutoSize = True
        Me.ckbx18.Location = New System.Drawing.Point(196, 201)
        Me.ckbx18.Name = "ckbx18"
        Me.ckbx18.Size = New System.Drawing.Size(53, 17)
        Me.ckbx18.TabIndex = 19
        Me.ckbx18.Text = "Clock"
        Me.ckbx18.UseVisualStyleBackColor = True
        '
        'ckbx19
        '
        Me.ckbx19.AutoSize = True
        Me.ckbx19.Location = New System.Drawing.Point(196, 233)
        Me.ckbx19.Name = "ckbx19"
        Me.ckbx19.Size = New System.Drawing.Size(67, 17)
        Me.ckbx19.TabIndex = 20
        Me.ckbx19.Text = "Weather"
        Me.ckbx19.UseVisualStyleBackColor = True
        '
        'ckbx20
        '
        Me.ckbx20.AutoSize = True
        Me.ckbx20.Location = New System.Drawing.Point(196, 266)
        Me.ckbx20.Name = "ckbx20"
        Me.ckbx20.Size = New System.Drawing.Size(48, 17)
        Me.ckbx20.TabIndex = 21
        Me.ckbx20.Text = "Help"
        Me.ckbx20.UseVisualStyleBackColor = True
        '
        'ckbx21
        '
        Me.ckbx21.AutoSize = True
        Me.ckbx21.Location = New System.Drawing.Point(196, 298)
        Me.ckbx21.Name = "ckbx21"
        Me.ckbx21.Size = New System.Drawing.Size(75, 17)
        Me.ckbx21.TabIndex = 22
        Me.ckbx21.Text = "My Videos"
        Me.ckbx21.UseVisualStyleBackColor = True
        '
        'ckbx22
        '
        Me.ckbx22.AutoSize = True
        Me.ckbx22.Location = New System.Drawing.Point(196, 330)
        Me.ckbx22.Name = "ckbx22"
        Me.ckbx22.Size = New System.Drawing.Size(95, 17)
        Me.ckbx22.TabIndex = 23
        Me.ckbx22.Text = "Photo Importer"
        Me.ckbx22.UseVisualStyleBackColor = True
        '
        'ckbx23
        '
        Me.ckbx23.AutoSize = True
        Me.ckbx23.Location = New System.Drawing.Point(196, 362)
        Me.ckbx23.Name = "ckbx23"
        Me.ckbx23.Size = New System.Drawing.Size(95, 17)
        Me.ckbx23.TabIndex = 24
        Me.ckbx23.Text = "Amazon Music"
        Me.ckbx23.UseVisualStyleBackColor = True
        '
        'ckbx24
        '
        Me.ckbx24.AutoSize = True
        Me.ckbx24.Location = New System.Drawing.Point(196, 394)
        Me.ckbx24.Name = "ckbx24"
        Me.ckbx24.Size = New System.Drawing.Size(92, 17)
        Me.ckbx24.TabIndex = 25
        Me.ckbx24.Text = "Shop Amazon"
        Me.ckbx24.UseVisualStyleBackColor = True
        '
        'ckbx26
        '
        Me.ckbx26.AutoSize = True
        Me.ckbx26.Location = New System.Drawing.Point(308, 72)
        Me.ckbx26.Name = "ckbx26"
        Me.ckbx26.Size = New System.Drawing.Size(107, 17)
        Me.ckbx26.TabIndex = 26
        Me.ckbx26.Text = "Washington Post"
        Me.ckbx26.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(152, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Select Apps to Remove"
        '
        'ckbx25
        '
        Me.ckbx25.AutoSize = True
        Me.ckbx25.Location = New System.Drawing.Point(308, 39)
        Me.ckbx25.Name = "ckbx25"
        Me.ckbx25.Size = New System.Drawing.Size(54, 17)
        Me.ckbx25.TabIndex = 28
        Me.ckbx25.Text = "Music"
        Me.ckbx25.UseVisualStyleBackColor = True
        '
        'ckbx27
        '
        Me.ckbx27.AutoSize = True
        Me.ckbx27.Location = New System.Drawing.Point(308, 104)
        Me.ckbx27.Name = "ckbx27"
        Me.ckbx27.Size = New System.Drawing.Size(107, 17)
        Me.ckbx27.TabIndex = 29
        Me.ckbx27.Text = "Youtube Amazon"
        Me.ckbx27.UseVisualStyleBackColor = True
        '
        'ckbx28
        '
        Me.ckbx28.AutoSize = True
        Me.ckbx28.Location = New System.Drawing.Point(308, 137)
        Me.ckbx28.Name = "ckbx28"
        Me.ckbx28.Size = New System.Drawing.Size(82, 17)
        Me.ckbx28.TabIndex = 30
        Me.ckbx28.Text = "WPS Office"
        Me.ckbx28.UseVisualStyleBackColor = True
        '
        'ckbx29
        '
        Me.ckbx29.AutoSize = True
        Me.ckbx29.Location = New System.Drawing.Point(308, 169)
        Me.ckbx29.Name = "ckbx29"
        Me.ckbx29.Size = New System.Drawing.Size(91, 17)
        Me.ckbx29.TabIndex = 31
        Me.ckbx29.Text = "Fire Launcher"
        Me.ckbx29.UseVisualStyleBackColor = True
        '
        'ckbx30
        '
        Me.ckbx30.AutoSize = True
        Me.ckbx30.Location = New System.Drawing.Point(308, 201)
        Me.ckbx30.Name = "ckbx30"
        Me.ckbx30.Size = New System.Drawing.Size(91, 17)
        Me.ckbx30.TabIndex = 32
        Me.ckbx30.Text = "Fire Keyboard"
        Me.ckbx30.UseVisualStyleBackColor = True
        '
        'ckbx32
        '
        Me.ckbx32.AutoSize = True
        Me.ckbx32.Location = New System.Drawing.Point(309, 266)
        Me.ckbx32.Name = "ckbx32"
        Me.ckbx32.Size = New System.Drawing.Size(70, 17)
        Me.ckbx32.TabIndex = 33
        Me.ckbx32.Text = "Select All"
        Me.ckbx32.UseVisualStyleBackColor = True
        '
        'ckbx31
        '
        Me.ckbx31.AutoSize = True
        Me.ckbx31.Location = New System.Drawing.Point(308, 233)
        Me.ckbx31.Name = "ckbx31"
        Me.ckbx31.Size = New System.Drawing.Size(93, 17)
        Me.ckbx31.TabIndex = 34
        Me.ckbx31.Text = "Amazon Alexa"
        Me.ckbx31.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 433)
        Me.Controls.Add(Me.ckbx31)
        Me.Controls.Add(Me.ckbx32)
        Me.Controls.Add(Me.ckbx30)
        Me.Controls.Add(Me.ckbx29)
        Me.Controls.Add(Me.ckbx28)
        Me.Controls.Add(Me.ckbx27)
        Me.Controls.Add(Me.ckbx25)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ckbx26)
        Me.Controls.Add(Me.ckbx24)
        Me.Controls.Add(Me.ckbx23)
        Me.Controls.Add(Me.ckbx22)
        Me.Controls.Add(Me.ckbx21)
        Me.Controls.Add(Me.ckbx20)
        Me.Controls.Add(Me.ckbx19)
        Me.Controls.Add(Me.ckbx18)
        Me.Controls.Add(Me.ckbx17)
        Me.Controls.Add(Me.ckbx16)
        Me.Controls.Add(Me.ckbx15)
        Me.Controls.Add(Me.ckbx14)
        Me.Controls.Add(Me.ckbx13)
        Me.Controls.Add(Me.ckbx12)
        Me.Controls.Add(Me.ckbx11)
        Me.Controls.Add(Me.ckbx10)
        Me.Controls.Add(Me.ckbx9)
        Me.Controls.Add(Me.ckbx8)
        Me.Controls.Add(Me.ckbx7)
        Me.Controls.Add(Me.ckbx6)
        Me.Controls.Add(Me.ckbx5)
        Me.Controls.Add(Me.ckbx4)
        Me.Controls.Add(Me.ckbx3)
        Me.Controls.Add(Me.ckbx2)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.ckbx1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Amazon Fire Toolbox"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ckbx1 As CheckBox
    Friend WithEvents btn1 As Button
    Friend WithEvents ckbx2 As CheckBox
    Friend WithEvents ckbx3 As CheckBox
    Friend WithEvents ckbx4 As CheckBox
    Friend WithEvents ckbx5 As CheckBox
    Friend WithEvents ckbx6 As CheckBox
    Friend WithEvents ckbx7 As CheckBox
    Friend WithEvents ckbx8 As CheckBox
    Friend WithEvents ckbx9 As CheckBox
    Friend WithEvents ckbx10 As CheckBox
    Friend WithEvents ckbx11 As CheckBox
    Friend WithEvents ckbx12 As CheckBox
    Friend WithEvents ckbx13 As CheckBox
    Friend WithEvents ckbx14 As CheckBox
    Friend WithEvents ckbx15 As CheckBox
    Friend WithEvents ckbx16 As CheckBox
    Friend WithEvents ckbx17 As CheckBox
    Friend WithEvents ckbx18 As CheckBox
    Friend WithEvents ckbx19 As CheckBox
    Friend WithEvents ckbx20 As CheckBox
    Friend WithEvents ckbx21 As CheckBox
    Friend WithEvents ckbx22 As CheckBox
    Friend WithEvents ckbx23 As CheckBox
    Friend WithEvents ckbx24 As CheckBox
    Friend WithEvents ckbx26 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ckbx25 As CheckBox
    Friend WithEvents ckbx27 As CheckBox
    Friend WithEvents ckbx28 As CheckBox
    Friend WithEvents ckbx29 As CheckBox
    Friend WithEvents ckbx30 As CheckBox
    Friend WithEvents ckbx32 As CheckBox
    Friend WithEvents ckbx31 As CheckBox
End Class
