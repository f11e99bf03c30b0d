<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox_CuOut = New System.Windows.Forms.GroupBox()
        Me.Label_cu_out_status2 = New System.Windows.Forms.Label()
        Me.Label_cu_out_bank2 = New System.Windows.Forms.Label()
        Me.Button_cunet15 = New System.Windows.Forms.Button()
        Me.Button_cunet14 = New System.Windows.Forms.Button()
        Me.Button_cunet13 = New System.Windows.Forms.Button()
        Me.Button_cunet8 = New System.Windows.Forms.Button()
        Me.Button_cunet12 = New System.Windows.Forms.Button()
        Me.Button_cunet9 = New System.Windows.Forms.Button()
        Me.Button_cunet11 = New System.Windows.Forms.Button()
        Me.Button_cunet10 = New System.Windows.Forms.Button()
        Me.Label_cu_out8 = New System.Windows.Forms.Label()
        Me.Label_cu_out9 = New System.Windows.Forms.Label()
        Me.Label_cu_out10 = New System.Windows.Forms.Label()
        Me.Label_cu_out11 = New System.Windows.Forms.Label()
        Me.Label_cu_out12 = New System.Windows.Forms.Label()
        Me.Label_cu_out13 = New System.Windows.Forms.Label()
        Me.Label_cu_out14 = New System.Windows.Forms.Label()
        Me.Label_cu_out15 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Button_cunet7 = New System.Windows.Forms.Button()
        Me.Button_cunet6 = New System.Windows.Forms.Button()
        Me.Button_cunet5 = New System.Windows.Forms.Button()
        Me.Button_cunet0 = New System.Windows.Forms.Button()
        Me.Button_cunet4 = New System.Windows.Forms.Button()
        Me.Button_cunet1 = New System.Windows.Forms.Button()
        Me.Button_cunet3 = New System.Windows.Forms.Button()
        Me.Button_cunet2 = New System.Windows.Forms.Button()
        Me.Label_cu_out_bank1 = New System.Windows.Forms.Label()
        Me.Label_cu_out_status1 = New System.Windows.Forms.Label()
        Me.Label_cu_out0 = New System.Windows.Forms.Label()
        Me.Label_cu_out1 = New System.Windows.Forms.Label()
        Me.Label_cu_out2 = New System.Windows.Forms.Label()
        Me.Label_cu_out3 = New System.Windows.Forms.Label()
        Me.Label_cu_out4 = New System.Windows.Forms.Label()
        Me.Label_cu_out5 = New System.Windows.Forms.Label()
        Me.Label_cu_out6 = New System.Windows.Forms.Label()
        Me.Label_cu_out7 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.ComboBox_UsbSa = New System.Windows.Forms.ComboBox()
        Me.ComboBox_UsbOwn = New System.Windows.Forms.ComboBox()
        Me.ComboBox_UsbEnd = New System.Windows.Forms.ComboBox()
        Me.GroupBox_CuIn = New System.Windows.Forms.GroupBox()
        Me.Label_cu_in_status2 = New System.Windows.Forms.Label()
        Me.Label_cu_in_bank2 = New System.Windows.Forms.Label()
        Me.Label_cu_inn8 = New System.Windows.Forms.Label()
        Me.Label_cu_inn9 = New System.Windows.Forms.Label()
        Me.Label_cu_inn10 = New System.Windows.Forms.Label()
        Me.Label_cu_inn11 = New System.Windows.Forms.Label()
        Me.Label_cu_inn12 = New System.Windows.Forms.Label()
        Me.Label_cu_inn13 = New System.Windows.Forms.Label()
        Me.Label_cu_inn14 = New System.Windows.Forms.Label()
        Me.Label_cu_inn15 = New System.Windows.Forms.Label()
        Me.Label_cu_in8 = New System.Windows.Forms.Label()
        Me.Label_cu_in9 = New System.Windows.Forms.Label()
        Me.Label_cu_in10 = New System.Windows.Forms.Label()
        Me.Label_cu_in11 = New System.Windows.Forms.Label()
        Me.Label_cu_in12 = New System.Windows.Forms.Label()
        Me.Label_cu_in13 = New System.Windows.Forms.Label()
        Me.Label_cu_in14 = New System.Windows.Forms.Label()
        Me.Label_cu_in15 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label_cu_inn0 = New System.Windows.Forms.Label()
        Me.Label_cu_inn1 = New System.Windows.Forms.Label()
        Me.Label_cu_inn2 = New System.Windows.Forms.Label()
        Me.Label_cu_inn3 = New System.Windows.Forms.Label()
        Me.Label_cu_inn4 = New System.Windows.Forms.Label()
        Me.Label_cu_inn5 = New System.Windows.Forms.Label()
        Me.Label_cu_inn6 = New System.Windows.Forms.Label()
        Me.Label_cu_inn7 = New System.Windows.Forms.Label()
        Me.Label_cu_in_bank1 = New System.Windows.Forms.Label()
        Me.Label_cu_in_status1 = New System.Windows.Forms.Label()
        Me.Label_cu_in0 = New System.Windows.Forms.Label()
        Me.Label_cu_in1 = New System.Windows.Forms.Label()
        Me.Label_cu_in2 = New System.Windows.Forms.Label()
        Me.Label_cu_in3 = New System.Windows.Forms.Label()
        Me.Label_cu_in4 = New System.Windows.Forms.Label()
        Me.Label_cu_in5 = New System.Windows.Forms.Label()
        Me.Label_cu_in6 = New System.Windows.Forms.Label()
        Me.Label_cu_in7 = New System.Windows.Forms.Label()
        Me.ComboBox_cuio_dsw3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_cuio_dsw4 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox_cuio_dsw2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox_cuio_dsw1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_CuDsw = New System.Windows.Forms.GroupBox()
        Me.GroupBox_Init = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Check = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ComboBox_CheckInterval = New System.Windows.Forms.ComboBox()
        Me.GroupBox_Check = New System.Windows.Forms.GroupBox()
        Me.Label_CheckCount = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox_CheckSleep = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox_ScanInterval = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox_CuOut.SuspendLayout()
        Me.GroupBox_CuIn.SuspendLayout()
        Me.GroupBox_CuDsw.SuspendLayout()
        Me.GroupBox_Init.SuspendLayout()
        Me.GroupBox_Check.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 487)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(560, 23)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(20, 18)
        Me.ToolStripStatusLabel2.Text = "☆"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(23, 18)
        Me.ToolStripStatusLabel1.Text = "---"
        '
        'GroupBox_CuOut
        '
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out_status2)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out_bank2)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet15)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet14)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet13)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet8)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet12)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet9)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet11)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet10)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out8)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out9)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out10)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out11)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out12)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out13)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out14)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out15)
        Me.GroupBox_CuOut.Controls.Add(Me.Label72)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet7)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet6)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet5)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet0)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet4)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet1)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet3)
        Me.GroupBox_CuOut.Controls.Add(Me.Button_cunet2)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out_bank1)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out_status1)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out0)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out1)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out2)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out3)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out4)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out5)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out6)
        Me.GroupBox_CuOut.Controls.Add(Me.Label_cu_out7)
        Me.GroupBox_CuOut.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_CuOut.Location = New System.Drawing.Point(12, 145)
        Me.GroupBox_CuOut.Name = "GroupBox_CuOut"
        Me.GroupBox_CuOut.Size = New System.Drawing.Size(537, 139)
        Me.GroupBox_CuOut.TabIndex = 68
        Me.GroupBox_CuOut.TabStop = False
        Me.GroupBox_CuOut.Text = "Out"
        '
        'Label_cu_out_status2
        '
        Me.Label_cu_out_status2.AutoSize = True
        Me.Label_cu_out_status2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out_status2.Location = New System.Drawing.Point(433, 79)
        Me.Label_cu_out_status2.Name = "Label_cu_out_status2"
        Me.Label_cu_out_status2.Size = New System.Drawing.Size(40, 16)
        Me.Label_cu_out_status2.TabIndex = 118
        Me.Label_cu_out_status2.Text = "&&H00"
        '
        'Label_cu_out_bank2
        '
        Me.Label_cu_out_bank2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_out_bank2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out_bank2.Location = New System.Drawing.Point(479, 97)
        Me.Label_cu_out_bank2.Name = "Label_cu_out_bank2"
        Me.Label_cu_out_bank2.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_out_bank2.TabIndex = 117
        Me.Label_cu_out_bank2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_cunet15
        '
        Me.Button_cunet15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet15.Location = New System.Drawing.Point(7, 97)
        Me.Button_cunet15.Name = "Button_cunet15"
        Me.Button_cunet15.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet15.TabIndex = 109
        Me.Button_cunet15.UseVisualStyleBackColor = True
        '
        'Button_cunet14
        '
        Me.Button_cunet14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet14.Location = New System.Drawing.Point(60, 97)
        Me.Button_cunet14.Name = "Button_cunet14"
        Me.Button_cunet14.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet14.TabIndex = 110
        Me.Button_cunet14.UseVisualStyleBackColor = True
        '
        'Button_cunet13
        '
        Me.Button_cunet13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet13.Location = New System.Drawing.Point(111, 97)
        Me.Button_cunet13.Name = "Button_cunet13"
        Me.Button_cunet13.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet13.TabIndex = 111
        Me.Button_cunet13.UseVisualStyleBackColor = True
        '
        'Button_cunet8
        '
        Me.Button_cunet8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet8.Location = New System.Drawing.Point(377, 97)
        Me.Button_cunet8.Name = "Button_cunet8"
        Me.Button_cunet8.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet8.TabIndex = 116
        Me.Button_cunet8.UseVisualStyleBackColor = True
        '
        'Button_cunet12
        '
        Me.Button_cunet12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet12.Location = New System.Drawing.Point(162, 97)
        Me.Button_cunet12.Name = "Button_cunet12"
        Me.Button_cunet12.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet12.TabIndex = 112
        Me.Button_cunet12.UseVisualStyleBackColor = True
        '
        'Button_cunet9
        '
        Me.Button_cunet9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet9.Location = New System.Drawing.Point(326, 97)
        Me.Button_cunet9.Name = "Button_cunet9"
        Me.Button_cunet9.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet9.TabIndex = 115
        Me.Button_cunet9.UseVisualStyleBackColor = True
        '
        'Button_cunet11
        '
        Me.Button_cunet11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet11.Location = New System.Drawing.Point(222, 97)
        Me.Button_cunet11.Name = "Button_cunet11"
        Me.Button_cunet11.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet11.TabIndex = 113
        Me.Button_cunet11.UseVisualStyleBackColor = True
        '
        'Button_cunet10
        '
        Me.Button_cunet10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet10.Location = New System.Drawing.Point(274, 97)
        Me.Button_cunet10.Name = "Button_cunet10"
        Me.Button_cunet10.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet10.TabIndex = 114
        Me.Button_cunet10.UseVisualStyleBackColor = True
        '
        'Label_cu_out8
        '
        Me.Label_cu_out8.AutoSize = True
        Me.Label_cu_out8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out8.Location = New System.Drawing.Point(390, 78)
        Me.Label_cu_out8.Name = "Label_cu_out8"
        Me.Label_cu_out8.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out8.TabIndex = 101
        Me.Label_cu_out8.Text = "■"
        '
        'Label_cu_out9
        '
        Me.Label_cu_out9.AutoSize = True
        Me.Label_cu_out9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out9.Location = New System.Drawing.Point(340, 78)
        Me.Label_cu_out9.Name = "Label_cu_out9"
        Me.Label_cu_out9.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out9.TabIndex = 102
        Me.Label_cu_out9.Text = "■"
        '
        'Label_cu_out10
        '
        Me.Label_cu_out10.AutoSize = True
        Me.Label_cu_out10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out10.Location = New System.Drawing.Point(288, 78)
        Me.Label_cu_out10.Name = "Label_cu_out10"
        Me.Label_cu_out10.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out10.TabIndex = 103
        Me.Label_cu_out10.Text = "■"
        '
        'Label_cu_out11
        '
        Me.Label_cu_out11.AutoSize = True
        Me.Label_cu_out11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out11.Location = New System.Drawing.Point(238, 78)
        Me.Label_cu_out11.Name = "Label_cu_out11"
        Me.Label_cu_out11.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out11.TabIndex = 104
        Me.Label_cu_out11.Text = "■"
        '
        'Label_cu_out12
        '
        Me.Label_cu_out12.AutoSize = True
        Me.Label_cu_out12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out12.Location = New System.Drawing.Point(175, 78)
        Me.Label_cu_out12.Name = "Label_cu_out12"
        Me.Label_cu_out12.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out12.TabIndex = 105
        Me.Label_cu_out12.Text = "■"
        '
        'Label_cu_out13
        '
        Me.Label_cu_out13.AutoSize = True
        Me.Label_cu_out13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out13.Location = New System.Drawing.Point(125, 78)
        Me.Label_cu_out13.Name = "Label_cu_out13"
        Me.Label_cu_out13.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out13.TabIndex = 106
        Me.Label_cu_out13.Text = "■"
        '
        'Label_cu_out14
        '
        Me.Label_cu_out14.AutoSize = True
        Me.Label_cu_out14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out14.Location = New System.Drawing.Point(75, 78)
        Me.Label_cu_out14.Name = "Label_cu_out14"
        Me.Label_cu_out14.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out14.TabIndex = 107
        Me.Label_cu_out14.Text = "■"
        '
        'Label_cu_out15
        '
        Me.Label_cu_out15.AutoSize = True
        Me.Label_cu_out15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out15.Location = New System.Drawing.Point(24, 78)
        Me.Label_cu_out15.Name = "Label_cu_out15"
        Me.Label_cu_out15.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out15.TabIndex = 108
        Me.Label_cu_out15.Text = "■"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(485, 75)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(40, 16)
        Me.Label72.TabIndex = 100
        Me.Label72.Text = "Bank"
        '
        'Button_cunet7
        '
        Me.Button_cunet7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet7.Location = New System.Drawing.Point(7, 45)
        Me.Button_cunet7.Name = "Button_cunet7"
        Me.Button_cunet7.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet7.TabIndex = 65
        Me.Button_cunet7.UseVisualStyleBackColor = True
        '
        'Button_cunet6
        '
        Me.Button_cunet6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet6.Location = New System.Drawing.Point(60, 45)
        Me.Button_cunet6.Name = "Button_cunet6"
        Me.Button_cunet6.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet6.TabIndex = 66
        Me.Button_cunet6.UseVisualStyleBackColor = True
        '
        'Button_cunet5
        '
        Me.Button_cunet5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet5.Location = New System.Drawing.Point(111, 45)
        Me.Button_cunet5.Name = "Button_cunet5"
        Me.Button_cunet5.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet5.TabIndex = 67
        Me.Button_cunet5.UseVisualStyleBackColor = True
        '
        'Button_cunet0
        '
        Me.Button_cunet0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet0.Location = New System.Drawing.Point(377, 45)
        Me.Button_cunet0.Name = "Button_cunet0"
        Me.Button_cunet0.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet0.TabIndex = 72
        Me.Button_cunet0.UseVisualStyleBackColor = True
        '
        'Button_cunet4
        '
        Me.Button_cunet4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet4.Location = New System.Drawing.Point(162, 45)
        Me.Button_cunet4.Name = "Button_cunet4"
        Me.Button_cunet4.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet4.TabIndex = 68
        Me.Button_cunet4.UseVisualStyleBackColor = True
        '
        'Button_cunet1
        '
        Me.Button_cunet1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet1.Location = New System.Drawing.Point(326, 45)
        Me.Button_cunet1.Name = "Button_cunet1"
        Me.Button_cunet1.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet1.TabIndex = 71
        Me.Button_cunet1.UseVisualStyleBackColor = True
        '
        'Button_cunet3
        '
        Me.Button_cunet3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet3.Location = New System.Drawing.Point(222, 45)
        Me.Button_cunet3.Name = "Button_cunet3"
        Me.Button_cunet3.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet3.TabIndex = 69
        Me.Button_cunet3.UseVisualStyleBackColor = True
        '
        'Button_cunet2
        '
        Me.Button_cunet2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_cunet2.Location = New System.Drawing.Point(274, 45)
        Me.Button_cunet2.Name = "Button_cunet2"
        Me.Button_cunet2.Size = New System.Drawing.Size(50, 25)
        Me.Button_cunet2.TabIndex = 70
        Me.Button_cunet2.UseVisualStyleBackColor = True
        '
        'Label_cu_out_bank1
        '
        Me.Label_cu_out_bank1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_out_bank1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out_bank1.Location = New System.Drawing.Point(479, 45)
        Me.Label_cu_out_bank1.Name = "Label_cu_out_bank1"
        Me.Label_cu_out_bank1.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_out_bank1.TabIndex = 64
        Me.Label_cu_out_bank1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_out_status1
        '
        Me.Label_cu_out_status1.AutoSize = True
        Me.Label_cu_out_status1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out_status1.Location = New System.Drawing.Point(433, 27)
        Me.Label_cu_out_status1.Name = "Label_cu_out_status1"
        Me.Label_cu_out_status1.Size = New System.Drawing.Size(40, 16)
        Me.Label_cu_out_status1.TabIndex = 63
        Me.Label_cu_out_status1.Text = "&&H00"
        '
        'Label_cu_out0
        '
        Me.Label_cu_out0.AutoSize = True
        Me.Label_cu_out0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out0.Location = New System.Drawing.Point(390, 26)
        Me.Label_cu_out0.Name = "Label_cu_out0"
        Me.Label_cu_out0.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out0.TabIndex = 47
        Me.Label_cu_out0.Text = "■"
        '
        'Label_cu_out1
        '
        Me.Label_cu_out1.AutoSize = True
        Me.Label_cu_out1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out1.Location = New System.Drawing.Point(340, 26)
        Me.Label_cu_out1.Name = "Label_cu_out1"
        Me.Label_cu_out1.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out1.TabIndex = 48
        Me.Label_cu_out1.Text = "■"
        '
        'Label_cu_out2
        '
        Me.Label_cu_out2.AutoSize = True
        Me.Label_cu_out2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out2.Location = New System.Drawing.Point(288, 26)
        Me.Label_cu_out2.Name = "Label_cu_out2"
        Me.Label_cu_out2.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out2.TabIndex = 49
        Me.Label_cu_out2.Text = "■"
        '
        'Label_cu_out3
        '
        Me.Label_cu_out3.AutoSize = True
        Me.Label_cu_out3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out3.Location = New System.Drawing.Point(238, 26)
        Me.Label_cu_out3.Name = "Label_cu_out3"
        Me.Label_cu_out3.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out3.TabIndex = 50
        Me.Label_cu_out3.Text = "■"
        '
        'Label_cu_out4
        '
        Me.Label_cu_out4.AutoSize = True
        Me.Label_cu_out4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out4.Location = New System.Drawing.Point(175, 26)
        Me.Label_cu_out4.Name = "Label_cu_out4"
        Me.Label_cu_out4.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out4.TabIndex = 51
        Me.Label_cu_out4.Text = "■"
        '
        'Label_cu_out5
        '
        Me.Label_cu_out5.AutoSize = True
        Me.Label_cu_out5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out5.Location = New System.Drawing.Point(125, 26)
        Me.Label_cu_out5.Name = "Label_cu_out5"
        Me.Label_cu_out5.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out5.TabIndex = 52
        Me.Label_cu_out5.Text = "■"
        '
        'Label_cu_out6
        '
        Me.Label_cu_out6.AutoSize = True
        Me.Label_cu_out6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out6.Location = New System.Drawing.Point(75, 26)
        Me.Label_cu_out6.Name = "Label_cu_out6"
        Me.Label_cu_out6.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out6.TabIndex = 53
        Me.Label_cu_out6.Text = "■"
        '
        'Label_cu_out7
        '
        Me.Label_cu_out7.AutoSize = True
        Me.Label_cu_out7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_out7.Location = New System.Drawing.Point(24, 25)
        Me.Label_cu_out7.Name = "Label_cu_out7"
        Me.Label_cu_out7.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_out7.TabIndex = 54
        Me.Label_cu_out7.Text = "■"
        '
        'Timer1
        '
        '
        'Button_Start
        '
        Me.Button_Start.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Start.Location = New System.Drawing.Point(449, 25)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(71, 38)
        Me.Button_Start.TabIndex = 69
        Me.Button_Start.Text = "Start"
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'ComboBox_UsbSa
        '
        Me.ComboBox_UsbSa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_UsbSa.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_UsbSa.FormattingEnabled = True
        Me.ComboBox_UsbSa.Location = New System.Drawing.Point(38, 26)
        Me.ComboBox_UsbSa.Name = "ComboBox_UsbSa"
        Me.ComboBox_UsbSa.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_UsbSa.TabIndex = 70
        '
        'ComboBox_UsbOwn
        '
        Me.ComboBox_UsbOwn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_UsbOwn.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_UsbOwn.FormattingEnabled = True
        Me.ComboBox_UsbOwn.Location = New System.Drawing.Point(134, 26)
        Me.ComboBox_UsbOwn.Name = "ComboBox_UsbOwn"
        Me.ComboBox_UsbOwn.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_UsbOwn.TabIndex = 71
        '
        'ComboBox_UsbEnd
        '
        Me.ComboBox_UsbEnd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_UsbEnd.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_UsbEnd.FormattingEnabled = True
        Me.ComboBox_UsbEnd.Location = New System.Drawing.Point(228, 26)
        Me.ComboBox_UsbEnd.Name = "ComboBox_UsbEnd"
        Me.ComboBox_UsbEnd.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_UsbEnd.TabIndex = 72
        '
        'GroupBox_CuIn
        '
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in_status2)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in_bank2)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn8)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn9)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn10)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn11)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn12)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn13)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn14)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn15)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in8)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in9)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in10)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in11)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in12)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in13)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in14)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in15)
        Me.GroupBox_CuIn.Controls.Add(Me.Label73)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn0)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn1)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn2)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn3)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn4)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn5)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn6)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_inn7)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in_bank1)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in_status1)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in0)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in1)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in2)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in3)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in4)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in5)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in6)
        Me.GroupBox_CuIn.Controls.Add(Me.Label_cu_in7)
        Me.GroupBox_CuIn.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_CuIn.Location = New System.Drawing.Point(13, 290)
        Me.GroupBox_CuIn.Name = "GroupBox_CuIn"
        Me.GroupBox_CuIn.Size = New System.Drawing.Size(537, 139)
        Me.GroupBox_CuIn.TabIndex = 73
        Me.GroupBox_CuIn.TabStop = False
        Me.GroupBox_CuIn.Text = "In"
        '
        'Label_cu_in_status2
        '
        Me.Label_cu_in_status2.AutoSize = True
        Me.Label_cu_in_status2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in_status2.Location = New System.Drawing.Point(433, 77)
        Me.Label_cu_in_status2.Name = "Label_cu_in_status2"
        Me.Label_cu_in_status2.Size = New System.Drawing.Size(40, 16)
        Me.Label_cu_in_status2.TabIndex = 119
        Me.Label_cu_in_status2.Text = "&&H00"
        '
        'Label_cu_in_bank2
        '
        Me.Label_cu_in_bank2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_in_bank2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in_bank2.Location = New System.Drawing.Point(479, 97)
        Me.Label_cu_in_bank2.Name = "Label_cu_in_bank2"
        Me.Label_cu_in_bank2.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_in_bank2.TabIndex = 118
        Me.Label_cu_in_bank2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn8
        '
        Me.Label_cu_inn8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn8.Location = New System.Drawing.Point(377, 97)
        Me.Label_cu_inn8.Name = "Label_cu_inn8"
        Me.Label_cu_inn8.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn8.TabIndex = 110
        Me.Label_cu_inn8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn9
        '
        Me.Label_cu_inn9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn9.Location = New System.Drawing.Point(326, 97)
        Me.Label_cu_inn9.Name = "Label_cu_inn9"
        Me.Label_cu_inn9.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn9.TabIndex = 111
        Me.Label_cu_inn9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn10
        '
        Me.Label_cu_inn10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn10.Location = New System.Drawing.Point(273, 97)
        Me.Label_cu_inn10.Name = "Label_cu_inn10"
        Me.Label_cu_inn10.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn10.TabIndex = 112
        Me.Label_cu_inn10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn11
        '
        Me.Label_cu_inn11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn11.Location = New System.Drawing.Point(222, 97)
        Me.Label_cu_inn11.Name = "Label_cu_inn11"
        Me.Label_cu_inn11.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn11.TabIndex = 113
        Me.Label_cu_inn11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn12
        '
        Me.Label_cu_inn12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn12.Location = New System.Drawing.Point(162, 97)
        Me.Label_cu_inn12.Name = "Label_cu_inn12"
        Me.Label_cu_inn12.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn12.TabIndex = 114
        Me.Label_cu_inn12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn13
        '
        Me.Label_cu_inn13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn13.Location = New System.Drawing.Point(111, 97)
        Me.Label_cu_inn13.Name = "Label_cu_inn13"
        Me.Label_cu_inn13.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn13.TabIndex = 115
        Me.Label_cu_inn13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn14
        '
        Me.Label_cu_inn14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn14.Location = New System.Drawing.Point(59, 97)
        Me.Label_cu_inn14.Name = "Label_cu_inn14"
        Me.Label_cu_inn14.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn14.TabIndex = 116
        Me.Label_cu_inn14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn15
        '
        Me.Label_cu_inn15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn15.Location = New System.Drawing.Point(7, 97)
        Me.Label_cu_inn15.Name = "Label_cu_inn15"
        Me.Label_cu_inn15.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn15.TabIndex = 117
        Me.Label_cu_inn15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_in8
        '
        Me.Label_cu_in8.AutoSize = True
        Me.Label_cu_in8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in8.Location = New System.Drawing.Point(390, 77)
        Me.Label_cu_in8.Name = "Label_cu_in8"
        Me.Label_cu_in8.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in8.TabIndex = 102
        Me.Label_cu_in8.Text = "■"
        '
        'Label_cu_in9
        '
        Me.Label_cu_in9.AutoSize = True
        Me.Label_cu_in9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in9.Location = New System.Drawing.Point(340, 77)
        Me.Label_cu_in9.Name = "Label_cu_in9"
        Me.Label_cu_in9.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in9.TabIndex = 103
        Me.Label_cu_in9.Text = "■"
        '
        'Label_cu_in10
        '
        Me.Label_cu_in10.AutoSize = True
        Me.Label_cu_in10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in10.Location = New System.Drawing.Point(288, 77)
        Me.Label_cu_in10.Name = "Label_cu_in10"
        Me.Label_cu_in10.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in10.TabIndex = 104
        Me.Label_cu_in10.Text = "■"
        '
        'Label_cu_in11
        '
        Me.Label_cu_in11.AutoSize = True
        Me.Label_cu_in11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in11.Location = New System.Drawing.Point(238, 77)
        Me.Label_cu_in11.Name = "Label_cu_in11"
        Me.Label_cu_in11.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in11.TabIndex = 105
        Me.Label_cu_in11.Text = "■"
        '
        'Label_cu_in12
        '
        Me.Label_cu_in12.AutoSize = True
        Me.Label_cu_in12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in12.Location = New System.Drawing.Point(175, 77)
        Me.Label_cu_in12.Name = "Label_cu_in12"
        Me.Label_cu_in12.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in12.TabIndex = 106
        Me.Label_cu_in12.Text = "■"
        '
        'Label_cu_in13
        '
        Me.Label_cu_in13.AutoSize = True
        Me.Label_cu_in13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in13.Location = New System.Drawing.Point(125, 77)
        Me.Label_cu_in13.Name = "Label_cu_in13"
        Me.Label_cu_in13.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in13.TabIndex = 107
        Me.Label_cu_in13.Text = "■"
        '
        'Label_cu_in14
        '
        Me.Label_cu_in14.AutoSize = True
        Me.Label_cu_in14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in14.Location = New System.Drawing.Point(73, 77)
        Me.Label_cu_in14.Name = "Label_cu_in14"
        Me.Label_cu_in14.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in14.TabIndex = 108
        Me.Label_cu_in14.Text = "■"
        '
        'Label_cu_in15
        '
        Me.Label_cu_in15.AutoSize = True
        Me.Label_cu_in15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in15.Location = New System.Drawing.Point(23, 77)
        Me.Label_cu_in15.Name = "Label_cu_in15"
        Me.Label_cu_in15.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in15.TabIndex = 109
        Me.Label_cu_in15.Text = "■"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(485, 75)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 16)
        Me.Label73.TabIndex = 101
        Me.Label73.Text = "Bank"
        '
        'Label_cu_inn0
        '
        Me.Label_cu_inn0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn0.Location = New System.Drawing.Point(377, 44)
        Me.Label_cu_inn0.Name = "Label_cu_inn0"
        Me.Label_cu_inn0.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn0.TabIndex = 65
        Me.Label_cu_inn0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn1
        '
        Me.Label_cu_inn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn1.Location = New System.Drawing.Point(326, 44)
        Me.Label_cu_inn1.Name = "Label_cu_inn1"
        Me.Label_cu_inn1.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn1.TabIndex = 66
        Me.Label_cu_inn1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn2
        '
        Me.Label_cu_inn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn2.Location = New System.Drawing.Point(274, 44)
        Me.Label_cu_inn2.Name = "Label_cu_inn2"
        Me.Label_cu_inn2.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn2.TabIndex = 67
        Me.Label_cu_inn2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn3
        '
        Me.Label_cu_inn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn3.Location = New System.Drawing.Point(222, 44)
        Me.Label_cu_inn3.Name = "Label_cu_inn3"
        Me.Label_cu_inn3.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn3.TabIndex = 68
        Me.Label_cu_inn3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn4
        '
        Me.Label_cu_inn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn4.Location = New System.Drawing.Point(162, 44)
        Me.Label_cu_inn4.Name = "Label_cu_inn4"
        Me.Label_cu_inn4.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn4.TabIndex = 69
        Me.Label_cu_inn4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn5
        '
        Me.Label_cu_inn5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn5.Location = New System.Drawing.Point(111, 44)
        Me.Label_cu_inn5.Name = "Label_cu_inn5"
        Me.Label_cu_inn5.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn5.TabIndex = 70
        Me.Label_cu_inn5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn6
        '
        Me.Label_cu_inn6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn6.Location = New System.Drawing.Point(59, 44)
        Me.Label_cu_inn6.Name = "Label_cu_inn6"
        Me.Label_cu_inn6.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn6.TabIndex = 71
        Me.Label_cu_inn6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_inn7
        '
        Me.Label_cu_inn7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_inn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label_cu_inn7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_inn7.Location = New System.Drawing.Point(7, 44)
        Me.Label_cu_inn7.Name = "Label_cu_inn7"
        Me.Label_cu_inn7.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_inn7.TabIndex = 72
        Me.Label_cu_inn7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_in_bank1
        '
        Me.Label_cu_in_bank1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_cu_in_bank1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in_bank1.Location = New System.Drawing.Point(479, 44)
        Me.Label_cu_in_bank1.Name = "Label_cu_in_bank1"
        Me.Label_cu_in_bank1.Size = New System.Drawing.Size(50, 25)
        Me.Label_cu_in_bank1.TabIndex = 64
        Me.Label_cu_in_bank1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_cu_in_status1
        '
        Me.Label_cu_in_status1.AutoSize = True
        Me.Label_cu_in_status1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in_status1.Location = New System.Drawing.Point(433, 25)
        Me.Label_cu_in_status1.Name = "Label_cu_in_status1"
        Me.Label_cu_in_status1.Size = New System.Drawing.Size(40, 16)
        Me.Label_cu_in_status1.TabIndex = 63
        Me.Label_cu_in_status1.Text = "&&H00"
        '
        'Label_cu_in0
        '
        Me.Label_cu_in0.AutoSize = True
        Me.Label_cu_in0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in0.Location = New System.Drawing.Point(390, 24)
        Me.Label_cu_in0.Name = "Label_cu_in0"
        Me.Label_cu_in0.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in0.TabIndex = 47
        Me.Label_cu_in0.Text = "■"
        '
        'Label_cu_in1
        '
        Me.Label_cu_in1.AutoSize = True
        Me.Label_cu_in1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in1.Location = New System.Drawing.Point(340, 24)
        Me.Label_cu_in1.Name = "Label_cu_in1"
        Me.Label_cu_in1.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in1.TabIndex = 48
        Me.Label_cu_in1.Text = "■"
        '
        'Label_cu_in2
        '
        Me.Label_cu_in2.AutoSize = True
        Me.Label_cu_in2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in2.Location = New System.Drawing.Point(288, 24)
        Me.Label_cu_in2.Name = "Label_cu_in2"
        Me.Label_cu_in2.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in2.TabIndex = 49
        Me.Label_cu_in2.Text = "■"
        '
        'Label_cu_in3
        '
        Me.Label_cu_in3.AutoSize = True
        Me.Label_cu_in3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in3.Location = New System.Drawing.Point(238, 24)
        Me.Label_cu_in3.Name = "Label_cu_in3"
        Me.Label_cu_in3.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in3.TabIndex = 50
        Me.Label_cu_in3.Text = "■"
        '
        'Label_cu_in4
        '
        Me.Label_cu_in4.AutoSize = True
        Me.Label_cu_in4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in4.Location = New System.Drawing.Point(175, 24)
        Me.Label_cu_in4.Name = "Label_cu_in4"
        Me.Label_cu_in4.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in4.TabIndex = 51
        Me.Label_cu_in4.Text = "■"
        '
        'Label_cu_in5
        '
        Me.Label_cu_in5.AutoSize = True
        Me.Label_cu_in5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in5.Location = New System.Drawing.Point(125, 24)
        Me.Label_cu_in5.Name = "Label_cu_in5"
        Me.Label_cu_in5.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in5.TabIndex = 52
        Me.Label_cu_in5.Text = "■"
        '
        'Label_cu_in6
        '
        Me.Label_cu_in6.AutoSize = True
        Me.Label_cu_in6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in6.Location = New System.Drawing.Point(73, 24)
        Me.Label_cu_in6.Name = "Label_cu_in6"
        Me.Label_cu_in6.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in6.TabIndex = 53
        Me.Label_cu_in6.Text = "■"
        '
        'Label_cu_in7
        '
        Me.Label_cu_in7.AutoSize = True
        Me.Label_cu_in7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_cu_in7.Location = New System.Drawing.Point(23, 24)
        Me.Label_cu_in7.Name = "Label_cu_in7"
        Me.Label_cu_in7.Size = New System.Drawing.Size(24, 16)
        Me.Label_cu_in7.TabIndex = 54
        Me.Label_cu_in7.Text = "■"
        '
        'ComboBox_cuio_dsw3
        '
        Me.ComboBox_cuio_dsw3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_cuio_dsw3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_cuio_dsw3.FormattingEnabled = True
        Me.ComboBox_cuio_dsw3.Location = New System.Drawing.Point(312, 22)
        Me.ComboBox_cuio_dsw3.Name = "ComboBox_cuio_dsw3"
        Me.ComboBox_cuio_dsw3.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_cuio_dsw3.TabIndex = 118
        '
        'ComboBox_cuio_dsw4
        '
        Me.ComboBox_cuio_dsw4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_cuio_dsw4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_cuio_dsw4.FormattingEnabled = True
        Me.ComboBox_cuio_dsw4.Location = New System.Drawing.Point(415, 22)
        Me.ComboBox_cuio_dsw4.Name = "ComboBox_cuio_dsw4"
        Me.ComboBox_cuio_dsw4.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_cuio_dsw4.TabIndex = 119
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "DSW1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(143, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "DSW2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(363, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 125
        Me.Label3.Text = "DSW4"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(260, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "DSW3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_cuio_dsw2
        '
        Me.ComboBox_cuio_dsw2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_cuio_dsw2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_cuio_dsw2.FormattingEnabled = True
        Me.ComboBox_cuio_dsw2.Location = New System.Drawing.Point(194, 22)
        Me.ComboBox_cuio_dsw2.Name = "ComboBox_cuio_dsw2"
        Me.ComboBox_cuio_dsw2.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_cuio_dsw2.TabIndex = 123
        '
        'ComboBox_cuio_dsw1
        '
        Me.ComboBox_cuio_dsw1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_cuio_dsw1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_cuio_dsw1.FormattingEnabled = True
        Me.ComboBox_cuio_dsw1.Location = New System.Drawing.Point(92, 22)
        Me.ComboBox_cuio_dsw1.Name = "ComboBox_cuio_dsw1"
        Me.ComboBox_cuio_dsw1.Size = New System.Drawing.Size(42, 24)
        Me.ComboBox_cuio_dsw1.TabIndex = 122
        '
        'GroupBox_CuDsw
        '
        Me.GroupBox_CuDsw.Controls.Add(Me.ComboBox_cuio_dsw2)
        Me.GroupBox_CuDsw.Controls.Add(Me.Label3)
        Me.GroupBox_CuDsw.Controls.Add(Me.Label1)
        Me.GroupBox_CuDsw.Controls.Add(Me.Label4)
        Me.GroupBox_CuDsw.Controls.Add(Me.Label2)
        Me.GroupBox_CuDsw.Controls.Add(Me.ComboBox_cuio_dsw1)
        Me.GroupBox_CuDsw.Controls.Add(Me.ComboBox_cuio_dsw4)
        Me.GroupBox_CuDsw.Controls.Add(Me.ComboBox_cuio_dsw3)
        Me.GroupBox_CuDsw.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_CuDsw.Location = New System.Drawing.Point(12, 76)
        Me.GroupBox_CuDsw.Name = "GroupBox_CuDsw"
        Me.GroupBox_CuDsw.Size = New System.Drawing.Size(537, 63)
        Me.GroupBox_CuDsw.TabIndex = 126
        Me.GroupBox_CuDsw.TabStop = False
        Me.GroupBox_CuDsw.Text = "CUIO DSW"
        '
        'GroupBox_Init
        '
        Me.GroupBox_Init.Controls.Add(Me.Label7)
        Me.GroupBox_Init.Controls.Add(Me.ComboBox_UsbSa)
        Me.GroupBox_Init.Controls.Add(Me.Label6)
        Me.GroupBox_Init.Controls.Add(Me.ComboBox_UsbOwn)
        Me.GroupBox_Init.Controls.Add(Me.Label5)
        Me.GroupBox_Init.Controls.Add(Me.ComboBox_UsbEnd)
        Me.GroupBox_Init.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_Init.Location = New System.Drawing.Point(13, 7)
        Me.GroupBox_Init.Name = "GroupBox_Init"
        Me.GroupBox_Init.Size = New System.Drawing.Size(286, 61)
        Me.GroupBox_Init.TabIndex = 127
        Me.GroupBox_Init.TabStop = False
        Me.GroupBox_Init.Text = "USB-CUnet Initialize"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(187, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 16)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "END"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(89, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "OWN"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 16)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "SA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Check
        '
        Me.Button_Check.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_Check.Location = New System.Drawing.Point(213, 13)
        Me.Button_Check.Name = "Button_Check"
        Me.Button_Check.Size = New System.Drawing.Size(52, 23)
        Me.Button_Check.TabIndex = 128
        Me.Button_Check.Text = "Start"
        Me.Button_Check.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        '
        'ComboBox_CheckInterval
        '
        Me.ComboBox_CheckInterval.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_CheckInterval.FormattingEnabled = True
        Me.ComboBox_CheckInterval.Items.AddRange(New Object() {"5", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "500", "1000"})
        Me.ComboBox_CheckInterval.Location = New System.Drawing.Point(53, 15)
        Me.ComboBox_CheckInterval.Name = "ComboBox_CheckInterval"
        Me.ComboBox_CheckInterval.Size = New System.Drawing.Size(56, 20)
        Me.ComboBox_CheckInterval.TabIndex = 129
        Me.ComboBox_CheckInterval.Text = "100"
        '
        'GroupBox_Check
        '
        Me.GroupBox_Check.Controls.Add(Me.Label_CheckCount)
        Me.GroupBox_Check.Controls.Add(Me.Label9)
        Me.GroupBox_Check.Controls.Add(Me.ComboBox_CheckSleep)
        Me.GroupBox_Check.Controls.Add(Me.Label8)
        Me.GroupBox_Check.Controls.Add(Me.ComboBox_CheckInterval)
        Me.GroupBox_Check.Controls.Add(Me.Button_Check)
        Me.GroupBox_Check.Location = New System.Drawing.Point(13, 435)
        Me.GroupBox_Check.Name = "GroupBox_Check"
        Me.GroupBox_Check.Size = New System.Drawing.Size(536, 42)
        Me.GroupBox_Check.TabIndex = 130
        Me.GroupBox_Check.TabStop = False
        Me.GroupBox_Check.Text = "Loop Back Check"
        '
        'Label_CheckCount
        '
        Me.Label_CheckCount.Location = New System.Drawing.Point(280, 18)
        Me.Label_CheckCount.Name = "Label_CheckCount"
        Me.Label_CheckCount.Size = New System.Drawing.Size(74, 12)
        Me.Label_CheckCount.TabIndex = 134
        Me.Label_CheckCount.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(122, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 12)
        Me.Label9.TabIndex = 133
        Me.Label9.Text = "Sleep"
        '
        'ComboBox_CheckSleep
        '
        Me.ComboBox_CheckSleep.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_CheckSleep.FormattingEnabled = True
        Me.ComboBox_CheckSleep.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50"})
        Me.ComboBox_CheckSleep.Location = New System.Drawing.Point(159, 15)
        Me.ComboBox_CheckSleep.Name = "ComboBox_CheckSleep"
        Me.ComboBox_CheckSleep.Size = New System.Drawing.Size(40, 20)
        Me.ComboBox_CheckSleep.TabIndex = 132
        Me.ComboBox_CheckSleep.Text = "10"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 12)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Interval"
        '
        'ComboBox_ScanInterval
        '
        Me.ComboBox_ScanInterval.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_ScanInterval.FormattingEnabled = True
        Me.ComboBox_ScanInterval.Items.AddRange(New Object() {"5", "10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "500", "1000"})
        Me.ComboBox_ScanInterval.Location = New System.Drawing.Point(379, 33)
        Me.ComboBox_ScanInterval.Name = "ComboBox_ScanInterval"
        Me.ComboBox_ScanInterval.Size = New System.Drawing.Size(60, 24)
        Me.ComboBox_ScanInterval.TabIndex = 133
        Me.ComboBox_ScanInterval.Text = "10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(317, 37)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Scan Itv"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 510)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBox_ScanInterval)
        Me.Controls.Add(Me.GroupBox_Check)
        Me.Controls.Add(Me.GroupBox_Init)
        Me.Controls.Add(Me.GroupBox_CuDsw)
        Me.Controls.Add(Me.GroupBox_CuIn)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.GroupBox_CuOut)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MPC-CUIO IO Check"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox_CuOut.ResumeLayout(False)
        Me.GroupBox_CuOut.PerformLayout()
        Me.GroupBox_CuIn.ResumeLayout(False)
        Me.GroupBox_CuIn.PerformLayout()
        Me.GroupBox_CuDsw.ResumeLayout(False)
        Me.GroupBox_CuDsw.PerformLayout()
        Me.GroupBox_Init.ResumeLayout(False)
        Me.GroupBox_Init.PerformLayout()
        Me.GroupBox_Check.ResumeLayout(False)
        Me.GroupBox_Check.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox_CuOut As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Button_cunet7 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet6 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet5 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet0 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet4 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet1 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet3 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet2 As System.Windows.Forms.Button
    Friend WithEvents Label_cu_out_bank1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out_status1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out0 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out2 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out3 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out4 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out5 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out6 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents Button_cunet15 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet14 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet13 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet8 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet12 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet9 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet11 As System.Windows.Forms.Button
    Friend WithEvents Button_cunet10 As System.Windows.Forms.Button
    Friend WithEvents Label_cu_out8 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out9 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out10 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out11 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out12 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out13 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out14 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_UsbSa As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_UsbOwn As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_UsbEnd As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_CuIn As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn0 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn2 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn3 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn4 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn5 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn6 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn7 As System.Windows.Forms.Label
    Private WithEvents Label_cu_in_bank1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in_status1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in0 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in1 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in2 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in3 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in4 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in5 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in6 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in7 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn8 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn9 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn10 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn11 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn12 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn13 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn14 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_inn15 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in8 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in9 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in10 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in11 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in12 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in13 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in14 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_cuio_dsw4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_cuio_dsw3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_cuio_dsw2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_cuio_dsw1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_CuDsw As System.Windows.Forms.GroupBox
    Friend WithEvents Label_cu_out_bank2 As System.Windows.Forms.Label
    Private WithEvents Label_cu_in_bank2 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_out_status2 As System.Windows.Forms.Label
    Friend WithEvents Label_cu_in_status2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Init As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button_Check As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox_CheckInterval As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_Check As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_CheckSleep As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_CheckCount As System.Windows.Forms.Label
    Friend WithEvents ComboBox_ScanInterval As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
