Option Strict Off
Option Explicit On
Partial Class 形式選択
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 月報旧 As System.Windows.Forms.Button
    Friend WithEvents 月報新 As System.Windows.Forms.Button
    Friend WithEvents 年報新 As System.Windows.Forms.Button
    Friend WithEvents 年報旧 As System.Windows.Forms.Button
    Friend WithEvents 終了 As System.Windows.Forms.Button
    Friend WithEvents 年報新新 As System.Windows.Forms.Button
    Friend WithEvents 月報新新 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents 再統計値 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(形式選択))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.月報旧 = New System.Windows.Forms.Button
        Me.月報新 = New System.Windows.Forms.Button
        Me.終了 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.月報新新 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.年報新新 = New System.Windows.Forms.Button
        Me.年報新 = New System.Windows.Forms.Button
        Me.年報旧 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.再統計値 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(144, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 80)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "AMeDAS Data Mapping System　　　　　＝AMeMap(アメマップ) Ver.5.0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(224, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 32)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "表示したいCD-ROMを選んでください"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '月報旧
        '
        Me.月報旧.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.月報旧.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.月報旧.Location = New System.Drawing.Point(16, 40)
        Me.月報旧.Name = "月報旧"
        Me.月報旧.Size = New System.Drawing.Size(192, 56)
        Me.月報旧.TabIndex = 2
        Me.月報旧.Text = "◆～2000年12月　［バイナリ形式］"
        '
        '月報新
        '
        Me.月報新.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.月報新.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.月報新.Location = New System.Drawing.Point(16, 112)
        Me.月報新.Name = "月報新"
        Me.月報新.Size = New System.Drawing.Size(192, 56)
        Me.月報新.TabIndex = 3
        Me.月報新.Text = "◆2001年1月～2004年12月　［テキスト形式］"
        '
        '終了
        '
        Me.終了.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.終了.Location = New System.Drawing.Point(664, 480)
        Me.終了.Name = "終了"
        Me.終了.Size = New System.Drawing.Size(96, 32)
        Me.終了.TabIndex = 4
        Me.終了.Text = "終 了"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.月報新新)
        Me.GroupBox1.Controls.Add(Me.月報旧)
        Me.GroupBox1.Controls.Add(Me.月報新)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(40, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 264)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "気象庁月報"
        '
        '月報新新
        '
        Me.月報新新.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.月報新新.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.月報新新.Location = New System.Drawing.Point(16, 184)
        Me.月報新新.Name = "月報新新"
        Me.月報新新.Size = New System.Drawing.Size(192, 56)
        Me.月報新新.TabIndex = 4
        Me.月報新新.Text = "◆2005年 1月～　［テキスト形式］"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.年報新新)
        Me.GroupBox2.Controls.Add(Me.年報新)
        Me.GroupBox2.Controls.Add(Me.年報旧)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(288, 200)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 264)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "アメダス年報"
        '
        '年報新新
        '
        Me.年報新新.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年報新新.Location = New System.Drawing.Point(16, 184)
        Me.年報新新.Name = "年報新新"
        Me.年報新新.Size = New System.Drawing.Size(192, 56)
        Me.年報新新.TabIndex = 2
        Me.年報新新.Text = "◆2004年版～　　［テキスト形式］"
        '
        '年報新
        '
        Me.年報新.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年報新.Location = New System.Drawing.Point(16, 112)
        Me.年報新.Name = "年報新"
        Me.年報新.Size = New System.Drawing.Size(192, 56)
        Me.年報新.TabIndex = 1
        Me.年報新.Text = "◆2001～2003年版　［テキスト形式］"
        '
        '年報旧
        '
        Me.年報旧.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年報旧.Location = New System.Drawing.Point(16, 40)
        Me.年報旧.Name = "年報旧"
        Me.年報旧.Size = New System.Drawing.Size(192, 56)
        Me.年報旧.TabIndex = 0
        Me.年報旧.Text = "◆～2000年版　　［バイナリ形式］"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = """アメダスデータ|*.idx"""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.再統計値)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(536, 200)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 264)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "アメダス再統計値"
        '
        '再統計値
        '
        Me.再統計値.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再統計値.Location = New System.Drawing.Point(16, 88)
        Me.再統計値.Name = "再統計値"
        Me.再統計値.Size = New System.Drawing.Size(192, 96)
        Me.再統計値.TabIndex = 2
        Me.再統計値.Text = "■解凍済みデータ[テキスト版]"
        '
        '形式選択
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(802, 528)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.終了)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "形式選択"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CD-ROM形式選択"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
