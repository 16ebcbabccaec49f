Option Strict Off
Option Explicit On
Partial Class データ選択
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 形式表示 As System.Windows.Forms.Label
    Friend WithEvents 年月表示 As System.Windows.Forms.Label
    Friend WithEvents ファイル表示 As System.Windows.Forms.Label
    Friend WithEvents 閉じる As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.形式表示 = New System.Windows.Forms.Label
        Me.年月表示 = New System.Windows.Forms.Label
        Me.ファイル表示 = New System.Windows.Forms.Label
        Me.閉じる = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "形式"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "年月"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ファイル"
        '
        '形式表示
        '
        Me.形式表示.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.形式表示.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.形式表示.Location = New System.Drawing.Point(120, 16)
        Me.形式表示.Name = "形式表示"
        Me.形式表示.Size = New System.Drawing.Size(400, 24)
        Me.形式表示.TabIndex = 3
        '
        '年月表示
        '
        Me.年月表示.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年月表示.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年月表示.Location = New System.Drawing.Point(120, 48)
        Me.年月表示.Name = "年月表示"
        Me.年月表示.Size = New System.Drawing.Size(400, 24)
        Me.年月表示.TabIndex = 4
        '
        'ファイル表示
        '
        Me.ファイル表示.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ファイル表示.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ファイル表示.Location = New System.Drawing.Point(120, 80)
        Me.ファイル表示.Name = "ファイル表示"
        Me.ファイル表示.Size = New System.Drawing.Size(400, 48)
        Me.ファイル表示.TabIndex = 5
        '
        '閉じる
        '
        Me.閉じる.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.閉じる.Location = New System.Drawing.Point(424, 144)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.Size = New System.Drawing.Size(96, 32)
        Me.閉じる.TabIndex = 6
        Me.閉じる.Text = "閉じる"
        '
        'データ選択
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(536, 192)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.ファイル表示)
        Me.Controls.Add(Me.年月表示)
        Me.Controls.Add(Me.形式表示)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "データ選択"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "データ選択"
        Me.ResumeLayout(False)

    End Sub
End Class
