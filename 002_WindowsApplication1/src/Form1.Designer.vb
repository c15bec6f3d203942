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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HomeText = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Rank = New System.Windows.Forms.TextBox()
        Me.Id = New System.Windows.Forms.TextBox()
        Me.Title = New System.Windows.Forms.TextBox()
        Me.WatchTime = New System.Windows.Forms.TextBox()
        Me.Points = New System.Windows.Forms.TextBox()
        Me.PreRank = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.TopMost = True
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PreRank)
        Me.Panel1.Controls.Add(Me.Points)
        Me.Panel1.Controls.Add(Me.WatchTime)
        Me.Panel1.Controls.Add(Me.Title)
        Me.Panel1.Controls.Add(Me.Id)
        Me.Panel1.Controls.Add(Me.Rank)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.HomeText)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 388)
        Me.Panel1.TabIndex = 0
        '
        'HomeText
        '
        Me.HomeText.Location = New System.Drawing.Point(12, 265)
        Me.HomeText.Multiline = True
        Me.HomeText.Name = "HomeText"
        Me.HomeText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HomeText.Size = New System.Drawing.Size(412, 111)
        Me.HomeText.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(321, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ヘッダー"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Rank
        '
        Me.Rank.Location = New System.Drawing.Point(101, 25)
        Me.Rank.Name = "Rank"
        Me.Rank.Size = New System.Drawing.Size(100, 19)
        Me.Rank.TabIndex = 2
        '
        'Id
        '
        Me.Id.Location = New System.Drawing.Point(101, 103)
        Me.Id.Name = "Id"
        Me.Id.Size = New System.Drawing.Size(100, 19)
        Me.Id.TabIndex = 3
        '
        'Title
        '
        Me.Title.Location = New System.Drawing.Point(101, 64)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(295, 19)
        Me.Title.TabIndex = 4
        '
        'WatchTime
        '
        Me.WatchTime.Location = New System.Drawing.Point(101, 142)
        Me.WatchTime.Name = "WatchTime"
        Me.WatchTime.Size = New System.Drawing.Size(100, 19)
        Me.WatchTime.TabIndex = 5
        '
        'Points
        '
        Me.Points.Location = New System.Drawing.Point(101, 181)
        Me.Points.Name = "Points"
        Me.Points.Size = New System.Drawing.Size(100, 19)
        Me.Points.TabIndex = 7
        '
        'PreRank
        '
        Me.PreRank.Location = New System.Drawing.Point(101, 220)
        Me.PreRank.Name = "PreRank"
        Me.PreRank.Size = New System.Drawing.Size(100, 19)
        Me.PreRank.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "順位"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "タイトル"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "動画ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "時間"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "ポイント"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(42, 223)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "前回順位"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(321, 216)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "反映"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 388)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Form1"
        Me.Text = "フォーム"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents HomeText As System.Windows.Forms.TextBox
    Friend WithEvents Rank As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PreRank As System.Windows.Forms.TextBox
    Friend WithEvents Points As System.Windows.Forms.TextBox
    Friend WithEvents WatchTime As System.Windows.Forms.TextBox
    Friend WithEvents Title As System.Windows.Forms.TextBox
    Friend WithEvents Id As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
