<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Label1 = New Label()
        Label4 = New Label()
        Label6 = New Label()
        Wheight = New TextBox()
        Label7 = New Label()
        Period = New TextBox()
        Label8 = New Label()
        MaxM = New TextBox()
        Label10 = New Label()
        Diameter = New TextBox()
        Button1 = New Button()
        Button2 = New Button()
        MaxF = New TextBox()
        Label2 = New Label()
        Label3 = New Label()
        MaxD = New TextBox()
        Label16 = New Label()
        Label5 = New Label()
        Depth = New TextBox()
        Label13 = New Label()
        Drag = New TextBox()
        Label14 = New Label()
        Mass = New TextBox()
        Label11 = New Label()
        NumT = New TextBox()
        Label12 = New Label()
        Length = New TextBox()
        Label19 = New Label()
        DLratio = New TextBox()
        Label24 = New Label()
        Label9 = New Label()
        Label15 = New Label()
        dLrate = New TextBox()
        MaxL = New TextBox()
        Label17 = New Label()
        Label18 = New Label()
        NumH = New TextBox()
        Label20 = New Label()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft JhengHei UI", 11F, FontStyle.Bold)
        Label1.Location = New Point(0, -1)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(547, 19)
        Label1.TabIndex = 0
        Label1.Text = "作用於小口徑圓柱波力(Morison公式)    mitadex    2022/06/01  2026/01/03更新"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(140, 34)
        Label4.Margin = New Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(55, 15)
        Label4.TabIndex = 6
        Label4.Text = "波浪條件"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(86, 90)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(83, 15)
        Label6.TabIndex = 9
        Label6.Text = "入射波高(m)="
        ' 
        ' Wheight
        ' 
        Wheight.BackColor = SystemColors.Info
        Wheight.Location = New Point(166, 85)
        Wheight.Margin = New Padding(2, 2, 2, 2)
        Wheight.Name = "Wheight"
        Wheight.Size = New Size(36, 23)
        Wheight.TabIndex = 10
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(85, 122)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(84, 15)
        Label7.TabIndex = 11
        Label7.Text = "入射週期(秒)="
        ' 
        ' Period
        ' 
        Period.BackColor = SystemColors.Info
        Period.Location = New Point(166, 117)
        Period.Margin = New Padding(2, 2, 2, 2)
        Period.Name = "Period"
        Period.Size = New Size(36, 23)
        Period.TabIndex = 12
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(219, 119)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(100, 15)
        Label8.TabIndex = 13
        Label8.Text = "最大質量力(kN)="
        ' 
        ' MaxM
        ' 
        MaxM.BackColor = SystemColors.Window
        MaxM.Location = New Point(312, 117)
        MaxM.Margin = New Padding(2, 2, 2, 2)
        MaxM.Name = "MaxM"
        MaxM.Size = New Size(59, 23)
        MaxM.TabIndex = 14
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(78, 153)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(92, 15)
        Label10.TabIndex = 17
        Label10.Text = "圓柱直徑(m)D="
        ' 
        ' Diameter
        ' 
        Diameter.BackColor = SystemColors.Info
        Diameter.Location = New Point(166, 151)
        Diameter.Margin = New Padding(2, 2, 2, 2)
        Diameter.Name = "Diameter"
        Diameter.Size = New Size(36, 23)
        Diameter.TabIndex = 18
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.ActiveCaption
        Button1.Location = New Point(388, 56)
        Button1.Margin = New Padding(2, 2, 2, 2)
        Button1.Name = "Button1"
        Button1.Size = New Size(71, 22)
        Button1.TabIndex = 20
        Button1.Text = "確    定"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Button2
        ' 
        Button2.BackColor = SystemColors.ActiveCaption
        Button2.Location = New Point(388, 98)
        Button2.Margin = New Padding(2, 2, 2, 2)
        Button2.Name = "Button2"
        Button2.Size = New Size(71, 22)
        Button2.TabIndex = 21
        Button2.Text = "重新輸入"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' MaxF
        ' 
        MaxF.Location = New Point(312, 87)
        MaxF.Margin = New Padding(2, 2, 2, 2)
        MaxF.Name = "MaxF"
        MaxF.Size = New Size(59, 23)
        MaxF.TabIndex = 27
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(274, 34)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(55, 15)
        Label2.TabIndex = 28
        Label2.Text = "計算結果"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft JhengHei UI", 9F)
        Label3.Location = New Point(213, 90)
        Label3.Margin = New Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(100, 15)
        Label3.TabIndex = 29
        Label3.Text = "最大全波力(kN)="
        ' 
        ' MaxD
        ' 
        MaxD.Location = New Point(312, 147)
        MaxD.Margin = New Padding(2, 2, 2, 2)
        MaxD.Name = "MaxD"
        MaxD.Size = New Size(59, 23)
        MaxD.TabIndex = 39
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.Font = New Font("Microsoft JhengHei UI", 9F)
        Label16.Location = New Point(230, 149)
        Label16.Margin = New Padding(2, 0, 2, 0)
        Label16.Name = "Label16"
        Label16.Size = New Size(88, 15)
        Label16.TabIndex = 38
        Label16.Text = "最大抗力(kN)="
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(85, 58)
        Label5.Margin = New Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(83, 15)
        Label5.TabIndex = 54
        Label5.Text = "海域水深(m)="
        ' 
        ' Depth
        ' 
        Depth.BackColor = SystemColors.Info
        Depth.Location = New Point(165, 59)
        Depth.Margin = New Padding(2, 2, 2, 2)
        Depth.Name = "Depth"
        Depth.Size = New Size(38, 23)
        Depth.TabIndex = 55
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.Location = New Point(90, 186)
        Label13.Margin = New Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New Size(80, 15)
        Label13.TabIndex = 56
        Label13.Text = "抗力係數Cd="
        ' 
        ' Drag
        ' 
        Drag.BackColor = SystemColors.Info
        Drag.Location = New Point(167, 184)
        Drag.Margin = New Padding(2, 2, 2, 2)
        Drag.Name = "Drag"
        Drag.Size = New Size(36, 23)
        Drag.TabIndex = 57
        Drag.Text = "1.0"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New Point(75, 214)
        Label14.Margin = New Padding(2, 0, 2, 0)
        Label14.Name = "Label14"
        Label14.Size = New Size(95, 15)
        Label14.TabIndex = 58
        Label14.Text = "質量力係數Cm="
        ' 
        ' Mass
        ' 
        Mass.BackColor = SystemColors.Info
        Mass.Location = New Point(166, 214)
        Mass.Margin = New Padding(2, 2, 2, 2)
        Mass.Name = "Mass"
        Mass.Size = New Size(36, 23)
        Mass.TabIndex = 59
        Mass.Text = "2.0"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(94, 244)
        Label11.Margin = New Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New Size(76, 15)
        Label11.TabIndex = 62
        Label11.Text = "時間分割數="
        ' 
        ' NumT
        ' 
        NumT.BackColor = SystemColors.Info
        NumT.Location = New Point(167, 244)
        NumT.Margin = New Padding(2, 2, 2, 2)
        NumT.Name = "NumT"
        NumT.Size = New Size(36, 23)
        NumT.TabIndex = 63
        NumT.Text = "24"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(253, 216)
        Label12.Margin = New Padding(2, 0, 2, 0)
        Label12.Name = "Label12"
        Label12.Size = New Size(65, 15)
        Label12.TabIndex = 64
        Label12.Text = "波長(m)L="
        ' 
        ' Length
        ' 
        Length.Location = New Point(314, 214)
        Length.Margin = New Padding(2, 2, 2, 2)
        Length.Name = "Length"
        Length.Size = New Size(58, 23)
        Length.TabIndex = 65
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Location = New Point(230, 301)
        Label19.Margin = New Padding(2, 0, 2, 0)
        Label19.Name = "Label19"
        Label19.Size = New Size(160, 15)
        Label19.TabIndex = 66
        Label19.Text = "Morison公式適用於D/L<0.2"
        ' 
        ' DLratio
        ' 
        DLratio.Location = New Point(312, 271)
        DLratio.Margin = New Padding(2, 2, 2, 2)
        DLratio.Name = "DLratio"
        DLratio.Size = New Size(58, 23)
        DLratio.TabIndex = 77
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.Location = New Point(223, 275)
        Label24.Margin = New Padding(2, 0, 2, 0)
        Label24.Name = "Label24"
        Label24.Size = New Size(96, 15)
        Label24.TabIndex = 76
        Label24.Text = "直徑波長比D/L="
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(75, 325)
        Label9.Margin = New Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New Size(397, 30)
        Label9.TabIndex = 78
        Label9.Text = "註 ： 最大質量力與最大抗力發生時刻有相位差，係對各時刻覓得最大值，" & vbCrLf & "         兩者直接相加為最大值有高估可能。"
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.Location = New Point(223, 245)
        Label15.Margin = New Padding(2, 0, 2, 0)
        Label15.Name = "Label15"
        Label15.Size = New Size(95, 15)
        Label15.TabIndex = 79
        Label15.Text = "水深波長比d/L="
        ' 
        ' dLrate
        ' 
        dLrate.Location = New Point(312, 245)
        dLrate.Margin = New Padding(2, 2, 2, 2)
        dLrate.Name = "dLrate"
        dLrate.Size = New Size(58, 23)
        dLrate.TabIndex = 80
        ' 
        ' MaxL
        ' 
        MaxL.BackColor = SystemColors.Window
        MaxL.Location = New Point(312, 185)
        MaxL.Margin = New Padding(2, 2, 2, 2)
        MaxL.Name = "MaxL"
        MaxL.Size = New Size(59, 23)
        MaxL.TabIndex = 82
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label17.Location = New Point(219, 185)
        Label17.Margin = New Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New Size(101, 15)
        Label17.TabIndex = 81
        Label17.Text = "最大側波力(kN)="
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label18.Location = New Point(264, 56)
        Label18.Margin = New Padding(2, 0, 2, 0)
        Label18.Name = "Label18"
        Label18.Size = New Size(67, 15)
        Label18.TabIndex = 83
        Label18.Text = "最大正波力"
        ' 
        ' NumH
        ' 
        NumH.BackColor = SystemColors.Info
        NumH.Location = New Point(165, 273)
        NumH.Margin = New Padding(2, 2, 2, 2)
        NumH.Name = "NumH"
        NumH.Size = New Size(38, 23)
        NumH.TabIndex = 85
        NumH.Text = "10"
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Location = New Point(94, 275)
        Label20.Margin = New Padding(2, 0, 2, 0)
        Label20.Name = "Label20"
        Label20.Size = New Size(76, 15)
        Label20.TabIndex = 84
        Label20.Text = "水深分割數="
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(596, 379)
        Controls.Add(NumH)
        Controls.Add(Label20)
        Controls.Add(Label18)
        Controls.Add(MaxL)
        Controls.Add(Label17)
        Controls.Add(dLrate)
        Controls.Add(Label15)
        Controls.Add(Label9)
        Controls.Add(DLratio)
        Controls.Add(Label24)
        Controls.Add(Label19)
        Controls.Add(Length)
        Controls.Add(Label12)
        Controls.Add(NumT)
        Controls.Add(Label11)
        Controls.Add(Mass)
        Controls.Add(Label14)
        Controls.Add(Drag)
        Controls.Add(Label13)
        Controls.Add(Depth)
        Controls.Add(Label5)
        Controls.Add(MaxD)
        Controls.Add(Label16)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(MaxF)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(Diameter)
        Controls.Add(Label10)
        Controls.Add(MaxM)
        Controls.Add(Label8)
        Controls.Add(Period)
        Controls.Add(Label7)
        Controls.Add(Wheight)
        Controls.Add(Label6)
        Controls.Add(Label4)
        Controls.Add(Label1)
        Margin = New Padding(2, 2, 2, 2)
        Name = "Form1"
        Text = "Form1"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Wheight As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Period As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents MaxM As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Diameter As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents MaxF As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents MaxD As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Depth As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Drag As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Mass As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents NumT As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Length As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents DLratio As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents dLrate As TextBox
    Friend WithEvents MaxL As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents NumH As TextBox
    Friend WithEvents Label20 As Label
End Class
