Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdoSwitch3 As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoSwitch3 = New System.Windows.Forms.RadioButton
        Me.rdoSwitch2 = New System.Windows.Forms.RadioButton
        Me.rdoSwitch1 = New System.Windows.Forms.RadioButton
        Me.btnWeb = New System.Windows.Forms.Button
        Me.txtUserid = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMailAd = New System.Windows.Forms.TextBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.rdoSwitch3, Me.rdoSwitch2, Me.rdoSwitch1})
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 118)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "表示データ"
        '
        'rdoSwitch3
        '
        Me.rdoSwitch3.Location = New System.Drawing.Point(16, 80)
        Me.rdoSwitch3.Name = "rdoSwitch3"
        Me.rdoSwitch3.Size = New System.Drawing.Size(104, 26)
        Me.rdoSwitch3.TabIndex = 2
        Me.rdoSwitch3.Text = "全て"
        '
        'rdoSwitch2
        '
        Me.rdoSwitch2.Location = New System.Drawing.Point(16, 49)
        Me.rdoSwitch2.Name = "rdoSwitch2"
        Me.rdoSwitch2.Size = New System.Drawing.Size(104, 23)
        Me.rdoSwitch2.TabIndex = 1
        Me.rdoSwitch2.Text = "詳細"
        '
        'rdoSwitch1
        '
        Me.rdoSwitch1.Checked = True
        Me.rdoSwitch1.Location = New System.Drawing.Point(16, 22)
        Me.rdoSwitch1.Name = "rdoSwitch1"
        Me.rdoSwitch1.Size = New System.Drawing.Size(104, 26)
        Me.rdoSwitch1.TabIndex = 0
        Me.rdoSwitch1.TabStop = True
        Me.rdoSwitch1.Text = "費目毎"
        '
        'btnWeb
        '
        Me.btnWeb.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnWeb.Location = New System.Drawing.Point(16, 256)
        Me.btnWeb.Name = "btnWeb"
        Me.btnWeb.Size = New System.Drawing.Size(240, 48)
        Me.btnWeb.TabIndex = 19
        Me.btnWeb.Text = "家計簿を見る"
        '
        'txtUserid
        '
        Me.txtUserid.Location = New System.Drawing.Point(16, 96)
        Me.txtUserid.Name = "txtUserid"
        Me.txtUserid.Size = New System.Drawing.Size(243, 19)
        Me.txtUserid.TabIndex = 18
        Me.txtUserid.Text = ""
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 23)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "使用者名"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 23)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "メールアドレス"
        '
        'txtMailAd
        '
        Me.txtMailAd.Location = New System.Drawing.Point(16, 40)
        Me.txtMailAd.Name = "txtMailAd"
        Me.txtMailAd.Size = New System.Drawing.Size(243, 19)
        Me.txtMailAd.TabIndex = 15
        Me.txtMailAd.Text = ""
        '
        'lblInfo
        '
        Me.lblInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblInfo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(16, 312)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(240, 24)
        Me.lblInfo.TabIndex = 14
        Me.lblInfo.Text = "ビールは、やっぱりサッポロビール"
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(272, 342)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.btnWeb, Me.txtUserid, Me.Label5, Me.Label4, Me.txtMailAd, Me.lblInfo})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form1"
        Me.Text = "かけいぼうず 20060402"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rdoSwitch1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtMailAd As System.Windows.Forms.TextBox
    Friend WithEvents rdoSwitch2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtUserid As System.Windows.Forms.TextBox
    Friend WithEvents btnWeb As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

End Class
