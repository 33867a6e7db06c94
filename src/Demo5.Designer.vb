Partial Class Demo5
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAO3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAO0 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxAO1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxAO2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAO1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAO2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAO3 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxAO0 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAI As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Addr1 As System.Windows.Forms.TextBox
    Friend WithEvents Addr2 As System.Windows.Forms.TextBox
    Friend WithEvents Addr3 As System.Windows.Forms.TextBox
    Friend WithEvents Addr4 As System.Windows.Forms.TextBox
    Friend WithEvents Value4 As System.Windows.Forms.TextBox
    Friend WithEvents Value2 As System.Windows.Forms.TextBox
    Friend WithEvents Value1 As System.Windows.Forms.TextBox
    Friend WithEvents Value3 As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Demo5))
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxAO3 = New System.Windows.Forms.TextBox
        Me.CheckBoxAO0 = New System.Windows.Forms.CheckBox
        Me.TextBoxAO1 = New System.Windows.Forms.TextBox
        Me.TextBoxAO2 = New System.Windows.Forms.TextBox
        Me.CheckBoxAO1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxAO2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxAO3 = New System.Windows.Forms.CheckBox
        Me.TextBoxAO0 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBoxAI = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Addr1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Addr2 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Addr3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Addr4 = New System.Windows.Forms.TextBox
        Me.Value4 = New System.Windows.Forms.TextBox
        Me.Value2 = New System.Windows.Forms.TextBox
        Me.Value1 = New System.Windows.Forms.TextBox
        Me.Value3 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(88, 0)
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        '
        'TextBoxAO3
        '
        Me.TextBoxAO3.Location = New System.Drawing.Point(80, 88)
        Me.TextBoxAO3.Size = New System.Drawing.Size(48, 25)
        Me.TextBoxAO3.Text = ""
        '
        'CheckBoxAO0
        '
        Me.CheckBoxAO0.Location = New System.Drawing.Point(8, 16)
        Me.CheckBoxAO0.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxAO0.Text = "AO0"
        '
        'TextBoxAO1
        '
        Me.TextBoxAO1.Location = New System.Drawing.Point(80, 40)
        Me.TextBoxAO1.Size = New System.Drawing.Size(48, 25)
        Me.TextBoxAO1.Text = ""
        '
        'TextBoxAO2
        '
        Me.TextBoxAO2.Location = New System.Drawing.Point(80, 64)
        Me.TextBoxAO2.Size = New System.Drawing.Size(48, 25)
        Me.TextBoxAO2.Text = ""
        '
        'CheckBoxAO1
        '
        Me.CheckBoxAO1.Location = New System.Drawing.Point(8, 40)
        Me.CheckBoxAO1.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxAO1.Text = "AO1"
        '
        'CheckBoxAO2
        '
        Me.CheckBoxAO2.Location = New System.Drawing.Point(8, 64)
        Me.CheckBoxAO2.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxAO2.Text = "AO2"
        '
        'CheckBoxAO3
        '
        Me.CheckBoxAO3.Location = New System.Drawing.Point(8, 88)
        Me.CheckBoxAO3.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxAO3.Text = "AO3"
        '
        'TextBoxAO0
        '
        Me.TextBoxAO0.Location = New System.Drawing.Point(80, 16)
        Me.TextBoxAO0.Size = New System.Drawing.Size(48, 25)
        Me.TextBoxAO0.Text = ""
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label64.Location = New System.Drawing.Point(16, 8)
        Me.Label64.Size = New System.Drawing.Size(136, 20)
        Me.Label64.Text = "Module Name"
        '
        'TextBoxAI
        '
        Me.TextBoxAI.Enabled = False
        Me.TextBoxAI.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.TextBoxAI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBoxAI.Location = New System.Drawing.Point(168, 0)
        Me.TextBoxAI.Size = New System.Drawing.Size(80, 35)
        Me.TextBoxAI.Text = "I-87024"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightYellow
        Me.Panel1.Controls.Add(Me.Addr1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Addr2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Addr3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Addr4)
        Me.Panel1.Controls.Add(Me.Value4)
        Me.Panel1.Controls.Add(Me.Value2)
        Me.Panel1.Controls.Add(Me.Value1)
        Me.Panel1.Controls.Add(Me.Value3)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Location = New System.Drawing.Point(8, 160)
        Me.Panel1.Size = New System.Drawing.Size(304, 216)
        '
        'Addr1
        '
        Me.Addr1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Addr1.Location = New System.Drawing.Point(48, 24)
        Me.Addr1.ReadOnly = True
        Me.Addr1.Size = New System.Drawing.Size(48, 32)
        Me.Addr1.Text = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.Text = "AO1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Addr2
        '
        Me.Addr2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Addr2.Location = New System.Drawing.Point(48, 72)
        Me.Addr2.ReadOnly = True
        Me.Addr2.Size = New System.Drawing.Size(48, 32)
        Me.Addr2.Text = "2"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(8, 72)
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.Text = "AO2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Addr3
        '
        Me.Addr3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Addr3.Location = New System.Drawing.Point(48, 120)
        Me.Addr3.ReadOnly = True
        Me.Addr3.Size = New System.Drawing.Size(48, 32)
        Me.Addr3.Text = "3"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(8, 120)
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.Text = "AO3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(8, 168)
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.Text = "AO4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Addr4
        '
        Me.Addr4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Addr4.Location = New System.Drawing.Point(48, 168)
        Me.Addr4.ReadOnly = True
        Me.Addr4.Size = New System.Drawing.Size(48, 32)
        Me.Addr4.Text = "4"
        '
        'Value4
        '
        Me.Value4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Value4.Location = New System.Drawing.Point(112, 168)
        Me.Value4.Size = New System.Drawing.Size(80, 32)
        Me.Value4.Text = "0"
        '
        'Value2
        '
        Me.Value2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Value2.Location = New System.Drawing.Point(112, 72)
        Me.Value2.Size = New System.Drawing.Size(80, 32)
        Me.Value2.Text = "0"
        '
        'Value1
        '
        Me.Value1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Value1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Value1.Location = New System.Drawing.Point(112, 24)
        Me.Value1.Size = New System.Drawing.Size(80, 32)
        Me.Value1.Text = "0"
        '
        'Value3
        '
        Me.Value3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Value3.Location = New System.Drawing.Point(112, 120)
        Me.Value3.Size = New System.Drawing.Size(80, 32)
        Me.Value3.Text = "0"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(208, 24)
        Me.Button1.Size = New System.Drawing.Size(80, 32)
        Me.Button1.Text = "output"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(208, 72)
        Me.Button2.Size = New System.Drawing.Size(80, 32)
        Me.Button2.Text = "output"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(208, 120)
        Me.Button3.Size = New System.Drawing.Size(80, 32)
        Me.Button3.Text = "output"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(208, 168)
        Me.Button4.Size = New System.Drawing.Size(80, 32)
        Me.Button4.Text = "output"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 104)
        Me.Label1.Size = New System.Drawing.Size(256, 40)
        Me.Label1.Text = "Please enter float value between -10 to +10 , unit is Volt"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Size = New System.Drawing.Size(304, 40)
        Me.Label3.Text = "Please download ISaGRAF project VbDmo_05 to W-8xx7.  Slot 2: I-87024"
        '
        'Demo5
        '
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(322, 384)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TextBoxAI)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(200, 50)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Text = "VB.NET DEMO 5"

    End Sub

End Class
