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
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Wheight = New TextBox()
        Label5 = New Label()
        Period = New TextBox()
        Label6 = New Label()
        PermiC = New TextBox()
        Label7 = New Label()
        Slope = New TextBox()
        Label8 = New Label()
        Index = New TextBox()
        Label9 = New Label()
        Number = New TextBox()
        Label10 = New Label()
        Stable = New TextBox()
        Button1 = New Button()
        Button2 = New Button()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label1.Location = New Point(90, 6)
        Label1.Margin = New Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(231, 30)
        Label1.TabIndex = 0
        Label1.Text = "消波塊穩定係數KD     陳大文  2022/06/07" & vbCrLf & "2026/01/03更新"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(90, 60)
        Label2.Margin = New Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(55, 15)
        Label2.TabIndex = 1
        Label2.Text = "輸入條件"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(234, 60)
        Label3.Margin = New Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(55, 15)
        Label3.TabIndex = 2
        Label3.Text = "計算結果"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(29, 94)
        Label4.Margin = New Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(106, 15)
        Label4.TabIndex = 3
        Label4.Text = "外海波高(m)H13="
        ' 
        ' Wheight
        ' 
        Wheight.BackColor = SystemColors.Info
        Wheight.Location = New Point(131, 94)
        Wheight.Margin = New Padding(2, 2, 2, 2)
        Wheight.Name = "Wheight"
        Wheight.Size = New Size(53, 23)
        Wheight.TabIndex = 4
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(13, 122)
        Label5.Margin = New Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(123, 15)
        Label5.TabIndex = 5
        Label5.Text = "平均週期(秒)Tmean="
        ' 
        ' Period
        ' 
        Period.BackColor = SystemColors.Info
        Period.Location = New Point(132, 122)
        Period.Margin = New Padding(2, 2, 2, 2)
        Period.Name = "Period"
        Period.Size = New Size(52, 23)
        Period.TabIndex = 6
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(28, 150)
        Label6.Margin = New Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New Size(107, 15)
        Label6.TabIndex = 7
        Label6.Text = "被覆層透水係數K="
        ' 
        ' PermiC
        ' 
        PermiC.BackColor = SystemColors.Info
        PermiC.Location = New Point(134, 150)
        PermiC.Margin = New Padding(2, 2, 2, 2)
        PermiC.Name = "PermiC"
        PermiC.Size = New Size(53, 23)
        PermiC.TabIndex = 8
        PermiC.Text = "0.6"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(24, 179)
        Label7.Margin = New Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(111, 15)
        Label7.TabIndex = 9
        Label7.Text = "坡面坡度alfa(tan)="
        ' 
        ' Slope
        ' 
        Slope.BackColor = SystemColors.Info
        Slope.Location = New Point(133, 179)
        Slope.Margin = New Padding(2, 2, 2, 2)
        Slope.Name = "Slope"
        Slope.Size = New Size(54, 23)
        Slope.TabIndex = 10
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(40, 211)
        Label8.Margin = New Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New Size(95, 15)
        Label8.TabIndex = 11
        Label8.Text = "破壞水準指標S="
        ' 
        ' Index
        ' 
        Index.BackColor = SystemColors.Info
        Index.Location = New Point(135, 211)
        Index.Margin = New Padding(2, 2, 2, 2)
        Index.Name = "Index"
        Index.Size = New Size(52, 23)
        Index.TabIndex = 12
        Index.Text = "2"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(71, 245)
        Label9.Margin = New Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New Size(62, 15)
        Label9.TabIndex = 13
        Label9.Text = "波個數N="
        ' 
        ' Number
        ' 
        Number.BackColor = SystemColors.Info
        Number.Location = New Point(134, 245)
        Number.Margin = New Padding(2, 2, 2, 2)
        Number.Name = "Number"
        Number.Size = New Size(53, 23)
        Number.TabIndex = 14
        Number.Text = "100"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Font = New Font("Microsoft JhengHei UI", 9F, FontStyle.Bold)
        Label10.Location = New Point(218, 93)
        Label10.Margin = New Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New Size(81, 15)
        Label10.TabIndex = 15
        Label10.Text = "穩定係數KD="
        ' 
        ' Stable
        ' 
        Stable.Location = New Point(299, 91)
        Stable.Margin = New Padding(2, 2, 2, 2)
        Stable.Name = "Stable"
        Stable.Size = New Size(61, 23)
        Stable.TabIndex = 16
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.ActiveCaption
        Button1.Location = New Point(226, 133)
        Button1.Margin = New Padding(2, 2, 2, 2)
        Button1.Name = "Button1"
        Button1.Size = New Size(60, 22)
        Button1.TabIndex = 17
        Button1.Text = "確    定"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Button2
        ' 
        Button2.BackColor = SystemColors.ActiveCaption
        Button2.Location = New Point(228, 165)
        Button2.Margin = New Padding(2, 2, 2, 2)
        Button2.Name = "Button2"
        Button2.Size = New Size(59, 22)
        Button2.TabIndex = 18
        Button2.Text = "重新輸入"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(390, 286)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(Stable)
        Controls.Add(Label10)
        Controls.Add(Number)
        Controls.Add(Label9)
        Controls.Add(Index)
        Controls.Add(Label8)
        Controls.Add(Slope)
        Controls.Add(Label7)
        Controls.Add(PermiC)
        Controls.Add(Label6)
        Controls.Add(Period)
        Controls.Add(Label5)
        Controls.Add(Wheight)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Margin = New Padding(2, 2, 2, 2)
        Name = "Form1"
        Text = "Form1"
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Wheight As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Period As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents PermiC As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Slope As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Index As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Number As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Stable As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button

End Class
