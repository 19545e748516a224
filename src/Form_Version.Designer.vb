<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_Version
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Version))
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        LL_HomePage = New LinkLabel()
        Label4 = New Label()
        BT_Close = New Button()
        PictureBox1 = New PictureBox()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("メイリオ", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label1.Location = New Point(98, 37)
        Label1.Name = "Label1"
        Label1.Size = New Size(226, 24)
        Label1.TabIndex = 0
        Label1.Text = "Word 異体字入力ツール 2.00"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("メイリオ", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(128))
        Label2.Location = New Point(107, 82)
        Label2.Name = "Label2"
        Label2.Size = New Size(196, 20)
        Label2.TabIndex = 1
        Label2.Text = "Copyright (C) 2026　山田太郎"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(24, 121)
        Label3.Name = "Label3"
        Label3.Size = New Size(362, 15)
        Label3.TabIndex = 2
        Label3.Text = "-----------------------------------------------------------------------"
        ' 
        ' LL_HomePage
        ' 
        LL_HomePage.AutoSize = True
        LL_HomePage.Location = New Point(47, 135)
        LL_HomePage.Name = "LL_HomePage"
        LL_HomePage.Size = New Size(195, 15)
        LL_HomePage.TabIndex = 3
        LL_HomePage.TabStop = True
        LL_HomePage.Text = "http://www.author-home.example/"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(47, 153)
        Label4.Name = "Label4"
        Label4.Size = New Size(118, 15)
        Label4.TabIndex = 4
        Label4.Text = "author@mail.example"
        ' 
        ' BT_Close
        ' 
        BT_Close.Location = New Point(296, 140)
        BT_Close.Name = "BT_Close"
        BT_Close.Size = New Size(70, 30)
        BT_Close.TabIndex = 5
        BT_Close.Text = "閉じる"
        BT_Close.UseVisualStyleBackColor = True
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        PictureBox1.Location = New Point(45, 25)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(40, 40)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 6
        PictureBox1.TabStop = False
        ' 
        ' Form_Version
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(409, 188)
        Controls.Add(PictureBox1)
        Controls.Add(BT_Close)
        Controls.Add(Label4)
        Controls.Add(LL_HomePage)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MaximizeBox = False
        MinimizeBox = False
        Name = "Form_Version"
        Text = "Word 異体字入力ツール 2.00 について"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LL_HomePage As LinkLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents BT_Close As Button
    Friend WithEvents PictureBox1 As PictureBox
End Class
