<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Scenario1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Scanario2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Scanario3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffScenariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Txt_NomeValue = New System.Windows.Forms.TextBox()
        Me.Txt_Value = New System.Windows.Forms.TextBox()
        Me.ReadXML = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.OpenWin = New System.Windows.Forms.Label()
        Me.CloseWin = New System.Windows.Forms.Label()
        Me.XCommNet1 = New XC_Class.XCommNet()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(12, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "FAULT"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "WS"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "SRV"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(165, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 31)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "-----"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(165, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 31)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "-----"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 166)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 37)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Open Door"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1030, 24)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Scenario1ToolStripMenuItem, Me.Scanario2ToolStripMenuItem, Me.Scanario3ToolStripMenuItem, Me.OffScenariToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(54, 20)
        Me.ToolStripMenuItem1.Text = "Scenari"
        '
        'Scenario1ToolStripMenuItem
        '
        Me.Scenario1ToolStripMenuItem.Name = "Scenario1ToolStripMenuItem"
        Me.Scenario1ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.Scenario1ToolStripMenuItem.Text = "Scenario 1"
        '
        'Scanario2ToolStripMenuItem
        '
        Me.Scanario2ToolStripMenuItem.Name = "Scanario2ToolStripMenuItem"
        Me.Scanario2ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.Scanario2ToolStripMenuItem.Text = "Scanario 2"
        '
        'Scanario3ToolStripMenuItem
        '
        Me.Scanario3ToolStripMenuItem.Name = "Scanario3ToolStripMenuItem"
        Me.Scanario3ToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.Scanario3ToolStripMenuItem.Text = "Scanario 3"
        '
        'OffScenariToolStripMenuItem
        '
        Me.OffScenariToolStripMenuItem.Name = "OffScenariToolStripMenuItem"
        Me.OffScenariToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.OffScenariToolStripMenuItem.Text = "Off Scenari"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 94)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 30)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "Start Server"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 130)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(91, 30)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "Start WS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 209)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 33)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "ON Out 2"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 248)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(91, 33)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "OFF Out 2"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(180, 302)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(107, 32)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Write XML"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(180, 340)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(107, 32)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Read XML"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Txt_NomeValue
        '
        Me.Txt_NomeValue.Location = New System.Drawing.Point(72, 302)
        Me.Txt_NomeValue.Name = "Txt_NomeValue"
        Me.Txt_NomeValue.Size = New System.Drawing.Size(102, 20)
        Me.Txt_NomeValue.TabIndex = 23
        Me.Txt_NomeValue.Text = "NomeValue"
        '
        'Txt_Value
        '
        Me.Txt_Value.Location = New System.Drawing.Point(72, 328)
        Me.Txt_Value.Name = "Txt_Value"
        Me.Txt_Value.Size = New System.Drawing.Size(102, 20)
        Me.Txt_Value.TabIndex = 24
        Me.Txt_Value.Text = "XML_Value"
        '
        'ReadXML
        '
        Me.ReadXML.BackColor = System.Drawing.Color.White
        Me.ReadXML.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReadXML.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.ReadXML.Location = New System.Drawing.Point(308, 304)
        Me.ReadXML.Name = "ReadXML"
        Me.ReadXML.Size = New System.Drawing.Size(96, 19)
        Me.ReadXML.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(166, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "HP - Temp"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(166, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 19)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "HP. Temp MCT "
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(166, 127)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 23)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "HP. Temp MCT "
        '
        'OpenWin
        '
        Me.OpenWin.AutoSize = True
        Me.OpenWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpenWin.Location = New System.Drawing.Point(166, 72)
        Me.OpenWin.Name = "OpenWin"
        Me.OpenWin.Size = New System.Drawing.Size(96, 13)
        Me.OpenWin.TabIndex = 31
        Me.OpenWin.Text = "OPEN WINDOWS"
        Me.OpenWin.Visible = False
        '
        'CloseWin
        '
        Me.CloseWin.AutoSize = True
        Me.CloseWin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloseWin.Location = New System.Drawing.Point(166, 85)
        Me.CloseWin.Name = "CloseWin"
        Me.CloseWin.Size = New System.Drawing.Size(101, 13)
        Me.CloseWin.TabIndex = 32
        Me.CloseWin.Text = "CLOSE WINDOWS"
        Me.CloseWin.Visible = False
        '
        'XCommNet1
        '
        Me.XCommNet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XCommNet1.Location = New System.Drawing.Point(148, 217)
        Me.XCommNet1.Name = "XCommNet1"
        Me.XCommNet1.Size = New System.Drawing.Size(149, 57)
        Me.XCommNet1.TabIndex = 35
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(434, 33)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(596, 329)
        Me.ListBox1.TabIndex = 36
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(321, 91)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(107, 33)
        Me.Button8.TabIndex = 37
        Me.Button8.Text = "ON MCT 30"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(321, 127)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(107, 33)
        Me.Button9.TabIndex = 38
        Me.Button9.Text = "OFF MCT 30"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(321, 177)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(107, 33)
        Me.Button10.TabIndex = 39
        Me.Button10.Text = "Read Log"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 374)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.XCommNet1)
        Me.Controls.Add(Me.CloseWin)
        Me.Controls.Add(Me.OpenWin)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ReadXML)
        Me.Controls.Add(Me.Txt_Value)
        Me.Controls.Add(Me.Txt_NomeValue)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "TEST XComm.NET"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Scenario1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Scanario2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Scanario3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffScenariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Txt_NomeValue As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Value As System.Windows.Forms.TextBox
    Friend WithEvents ReadXML As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents OpenWin As System.Windows.Forms.Label
    Friend WithEvents CloseWin As System.Windows.Forms.Label
    Friend WithEvents XCommNet1 As XC_Class.XCommNet
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button

End Class
