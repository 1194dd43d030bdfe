<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_soom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_soom))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.btn_start_soom = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_itemCount = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_start_soom2 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ชวยเหลอToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.การใชงานToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.แนะนำการพฒนาToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.เกยวกบToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.เลยงขาวโปรแกรมเมอรToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(760, 192)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "นายสมชาย  ใจดี"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(939, 30)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(263, 537)
        Me.ListBox1.TabIndex = 1
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(1229, 30)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(263, 537)
        Me.ListBox2.TabIndex = 1
        '
        'btn_start_soom
        '
        Me.btn_start_soom.BackColor = System.Drawing.Color.LightGreen
        Me.btn_start_soom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_start_soom.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_start_soom.FlatAppearance.BorderSize = 2
        Me.btn_start_soom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_start_soom.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_start_soom.Location = New System.Drawing.Point(621, 269)
        Me.btn_start_soom.Name = "btn_start_soom"
        Me.btn_start_soom.Size = New System.Drawing.Size(168, 50)
        Me.btn_start_soom.TabIndex = 2
        Me.btn_start_soom.Text = "สุ่มไม่ซ้ำ"
        Me.btn_start_soom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_start_soom.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(25, 270)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(575, 108)
        Me.TextBox1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(774, 205)
        Me.Label2.TabIndex = 0
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer2
        '
        Me.Timer2.Interval = 300
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(17, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(777, 120)
        Me.Label3.TabIndex = 0
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button1.Location = New System.Drawing.Point(17, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(96, 29)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "+ เพิ่มรายการ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lbl_itemCount
        '
        Me.lbl_itemCount.BackColor = System.Drawing.Color.Transparent
        Me.lbl_itemCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_itemCount.Location = New System.Drawing.Point(613, 225)
        Me.lbl_itemCount.Name = "lbl_itemCount"
        Me.lbl_itemCount.Size = New System.Drawing.Size(168, 17)
        Me.lbl_itemCount.TabIndex = 5
        Me.lbl_itemCount.Text = "เหลือสุ่ม 0 รายการ"
        Me.lbl_itemCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(17, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(590, 119)
        Me.Label4.TabIndex = 6
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_start_soom2
        '
        Me.btn_start_soom2.BackColor = System.Drawing.Color.LightGreen
        Me.btn_start_soom2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_start_soom2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btn_start_soom2.FlatAppearance.BorderSize = 2
        Me.btn_start_soom2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_start_soom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_start_soom2.Location = New System.Drawing.Point(621, 325)
        Me.btn_start_soom2.Name = "btn_start_soom2"
        Me.btn_start_soom2.Size = New System.Drawing.Size(168, 50)
        Me.btn_start_soom2.TabIndex = 2
        Me.btn_start_soom2.Text = "สุ่มซ้ำ"
        Me.btn_start_soom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_start_soom2.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button2.Location = New System.Drawing.Point(119, 395)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(96, 29)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "คัดลอก..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button3.Location = New System.Drawing.Point(221, 395)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 29)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "ส่งออกเป็น..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button4.Location = New System.Drawing.Point(17, 395)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(96, 29)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "ล้างสุ่มใหม่"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ชวยเหลอToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(717, 395)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(85, 29)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ชวยเหลอToolStripMenuItem
        '
        Me.ชวยเหลอToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.การใชงานToolStripMenuItem, Me.แนะนำการพฒนาToolStripMenuItem, Me.ToolStripSeparator1, Me.เกยวกบToolStripMenuItem, Me.เลยงขาวโปรแกรมเมอรToolStripMenuItem})
        Me.ชวยเหลอToolStripMenuItem.Name = "ชวยเหลอToolStripMenuItem"
        Me.ชวยเหลอToolStripMenuItem.Size = New System.Drawing.Size(77, 25)
        Me.ชวยเหลอToolStripMenuItem.Text = "ช่วยเหลือ"
        '
        'การใชงานToolStripMenuItem
        '
        Me.การใชงานToolStripMenuItem.Name = "การใชงานToolStripMenuItem"
        Me.การใชงานToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.การใชงานToolStripMenuItem.Text = "วิธีการใช้งาน (Online)"
        '
        'แนะนำการพฒนาToolStripMenuItem
        '
        Me.แนะนำการพฒนาToolStripMenuItem.Name = "แนะนำการพฒนาToolStripMenuItem"
        Me.แนะนำการพฒนาToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.แนะนำการพฒนาToolStripMenuItem.Text = "แนะนำการพัฒนา  (Online)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(274, 6)
        '
        'เกยวกบToolStripMenuItem
        '
        Me.เกยวกบToolStripMenuItem.Name = "เกยวกบToolStripMenuItem"
        Me.เกยวกบToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.เกยวกบToolStripMenuItem.Text = "เกี่ยวกับ..."
        '
        'เลยงขาวโปรแกรมเมอรToolStripMenuItem
        '
        Me.เลยงขาวโปรแกรมเมอรToolStripMenuItem.Name = "เลยงขาวโปรแกรมเมอรToolStripMenuItem"
        Me.เลยงขาวโปรแกรมเมอรToolStripMenuItem.Size = New System.Drawing.Size(277, 26)
        Me.เลยงขาวโปรแกรมเมอรToolStripMenuItem.Text = "เลี้ยงข้าวโปรแกรมเมอร์ (Donate)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(625, 24)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(169, 17)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ลองใช้งานในเวอร์ชั่นออนไลน์!"
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Button5.Location = New System.Drawing.Point(119, 12)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(111, 29)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "+ เพิ่มจากไฟล์"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text File|*.txt"
        '
        'frm_soom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 438)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lbl_itemCount)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btn_start_soom2)
        Me.Controls.Add(Me.btn_start_soom)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frm_soom"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_soom"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents btn_start_soom As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_itemCount As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btn_start_soom2 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ชวยเหลอToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents การใชงานToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents แนะนำการพฒนาToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents เกยวกบToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents เลยงขาวโปรแกรมเมอรToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
