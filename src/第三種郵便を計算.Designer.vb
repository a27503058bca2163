<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 第三種郵便を計算
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(第三種郵便を計算))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.送料SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GまでToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.G100までToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GまでToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G150までToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G200までToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G250までToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G300までToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GまでToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G350までToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G400までToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G450までToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G500までToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G550までToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G600までToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GまでToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G650までToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G700までToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G750までToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G800までToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G850までToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G900までToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G950までToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.G1000までToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.注意事項CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.このソフトのバージョンAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.透過処理30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.透過処理60ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.透過処理をしないNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Gまでの範囲メール便80円ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.G50までToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "荷物の重さを選択して下さい。"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.送料SToolStripMenuItem, Me.ToolStripMenuItem2, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(292, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了XToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(66, 20)
        Me.ToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '送料SToolStripMenuItem
        '
        Me.送料SToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Gまでの範囲メール便80円ToolStripMenuItem, Me.GまでToolStripMenuItem, Me.GまでToolStripMenuItem1, Me.GまでToolStripMenuItem2, Me.GまでToolStripMenuItem3})
        Me.送料SToolStripMenuItem.Name = "送料SToolStripMenuItem"
        Me.送料SToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.送料SToolStripMenuItem.Text = "送料(&S)"
        '
        'GまでToolStripMenuItem
        '
        Me.GまでToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G100までToolStripMenuItem5})
        Me.GまでToolStripMenuItem.Name = "GまでToolStripMenuItem"
        Me.GまでToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.GまでToolStripMenuItem.Text = "100gまでの範囲(メール便110円)"
        '
        'G100までToolStripMenuItem5
        '
        Me.G100までToolStripMenuItem5.Name = "G100までToolStripMenuItem5"
        Me.G100までToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.G100までToolStripMenuItem5.Text = "100gまで(68円)"
        '
        'GまでToolStripMenuItem1
        '
        Me.GまでToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G150までToolStripMenuItem6, Me.G200までToolStripMenuItem7, Me.G250までToolStripMenuItem8, Me.G300までToolStripMenuItem9})
        Me.GまでToolStripMenuItem1.Name = "GまでToolStripMenuItem1"
        Me.GまでToolStripMenuItem1.Size = New System.Drawing.Size(233, 22)
        Me.GまでToolStripMenuItem1.Text = "300gまでの範囲(メール便160円)"
        '
        'G150までToolStripMenuItem6
        '
        Me.G150までToolStripMenuItem6.Name = "G150までToolStripMenuItem6"
        Me.G150までToolStripMenuItem6.Size = New System.Drawing.Size(152, 22)
        Me.G150までToolStripMenuItem6.Text = "150gまで(76円)"
        '
        'G200までToolStripMenuItem7
        '
        Me.G200までToolStripMenuItem7.Name = "G200までToolStripMenuItem7"
        Me.G200までToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.G200までToolStripMenuItem7.Text = "200gまで(84円)"
        '
        'G250までToolStripMenuItem8
        '
        Me.G250までToolStripMenuItem8.Name = "G250までToolStripMenuItem8"
        Me.G250までToolStripMenuItem8.Size = New System.Drawing.Size(152, 22)
        Me.G250までToolStripMenuItem8.Text = "250gまで(92円)"
        '
        'G300までToolStripMenuItem9
        '
        Me.G300までToolStripMenuItem9.Name = "G300までToolStripMenuItem9"
        Me.G300までToolStripMenuItem9.Size = New System.Drawing.Size(152, 22)
        Me.G300までToolStripMenuItem9.Text = "300gまで(100円)"
        '
        'GまでToolStripMenuItem2
        '
        Me.GまでToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G350までToolStripMenuItem10, Me.G400までToolStripMenuItem11, Me.G450までToolStripMenuItem12, Me.G500までToolStripMenuItem13, Me.G550までToolStripMenuItem14, Me.G600までToolStripMenuItem15})
        Me.GまでToolStripMenuItem2.Name = "GまでToolStripMenuItem2"
        Me.GまでToolStripMenuItem2.Size = New System.Drawing.Size(233, 22)
        Me.GまでToolStripMenuItem2.Text = "600gまでの範囲(メール便210円)"
        '
        'G350までToolStripMenuItem10
        '
        Me.G350までToolStripMenuItem10.Name = "G350までToolStripMenuItem10"
        Me.G350までToolStripMenuItem10.Size = New System.Drawing.Size(152, 22)
        Me.G350までToolStripMenuItem10.Text = "350gまで(108円)"
        '
        'G400までToolStripMenuItem11
        '
        Me.G400までToolStripMenuItem11.Name = "G400までToolStripMenuItem11"
        Me.G400までToolStripMenuItem11.Size = New System.Drawing.Size(152, 22)
        Me.G400までToolStripMenuItem11.Text = "400gまで(116円)"
        '
        'G450までToolStripMenuItem12
        '
        Me.G450までToolStripMenuItem12.Name = "G450までToolStripMenuItem12"
        Me.G450までToolStripMenuItem12.Size = New System.Drawing.Size(152, 22)
        Me.G450までToolStripMenuItem12.Text = "450gまで(124円)"
        '
        'G500までToolStripMenuItem13
        '
        Me.G500までToolStripMenuItem13.Name = "G500までToolStripMenuItem13"
        Me.G500までToolStripMenuItem13.Size = New System.Drawing.Size(152, 22)
        Me.G500までToolStripMenuItem13.Text = "500gまで(132円)"
        '
        'G550までToolStripMenuItem14
        '
        Me.G550までToolStripMenuItem14.Name = "G550までToolStripMenuItem14"
        Me.G550までToolStripMenuItem14.Size = New System.Drawing.Size(152, 22)
        Me.G550までToolStripMenuItem14.Text = "550gまで(140円)"
        '
        'G600までToolStripMenuItem15
        '
        Me.G600までToolStripMenuItem15.Name = "G600までToolStripMenuItem15"
        Me.G600までToolStripMenuItem15.Size = New System.Drawing.Size(152, 22)
        Me.G600までToolStripMenuItem15.Text = "600gまで(148円)"
        '
        'GまでToolStripMenuItem3
        '
        Me.GまでToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G650までToolStripMenuItem16, Me.G700までToolStripMenuItem17, Me.G750までToolStripMenuItem18, Me.G800までToolStripMenuItem19, Me.G850までToolStripMenuItem20, Me.G900までToolStripMenuItem21, Me.G950までToolStripMenuItem22, Me.G1000までToolStripMenuItem23})
        Me.GまでToolStripMenuItem3.Name = "GまでToolStripMenuItem3"
        Me.GまでToolStripMenuItem3.Size = New System.Drawing.Size(233, 22)
        Me.GまでToolStripMenuItem3.Text = "1000gまでの範囲(メール便310円）"
        '
        'G650までToolStripMenuItem16
        '
        Me.G650までToolStripMenuItem16.Name = "G650までToolStripMenuItem16"
        Me.G650までToolStripMenuItem16.Size = New System.Drawing.Size(159, 22)
        Me.G650までToolStripMenuItem16.Text = "650gまで(156円)"
        '
        'G700までToolStripMenuItem17
        '
        Me.G700までToolStripMenuItem17.Name = "G700までToolStripMenuItem17"
        Me.G700までToolStripMenuItem17.Size = New System.Drawing.Size(159, 22)
        Me.G700までToolStripMenuItem17.Text = "700gまで(164円)"
        '
        'G750までToolStripMenuItem18
        '
        Me.G750までToolStripMenuItem18.Name = "G750までToolStripMenuItem18"
        Me.G750までToolStripMenuItem18.Size = New System.Drawing.Size(159, 22)
        Me.G750までToolStripMenuItem18.Text = "750gまで(172円)"
        '
        'G800までToolStripMenuItem19
        '
        Me.G800までToolStripMenuItem19.Name = "G800までToolStripMenuItem19"
        Me.G800までToolStripMenuItem19.Size = New System.Drawing.Size(159, 22)
        Me.G800までToolStripMenuItem19.Text = "800gまで(180円)"
        '
        'G850までToolStripMenuItem20
        '
        Me.G850までToolStripMenuItem20.Name = "G850までToolStripMenuItem20"
        Me.G850までToolStripMenuItem20.Size = New System.Drawing.Size(159, 22)
        Me.G850までToolStripMenuItem20.Text = "850gまで(188円)"
        '
        'G900までToolStripMenuItem21
        '
        Me.G900までToolStripMenuItem21.Name = "G900までToolStripMenuItem21"
        Me.G900までToolStripMenuItem21.Size = New System.Drawing.Size(159, 22)
        Me.G900までToolStripMenuItem21.Text = "900gまで(196円)"
        '
        'G950までToolStripMenuItem22
        '
        Me.G950までToolStripMenuItem22.Name = "G950までToolStripMenuItem22"
        Me.G950までToolStripMenuItem22.Size = New System.Drawing.Size(159, 22)
        Me.G950までToolStripMenuItem22.Text = "950gまで(204円）"
        '
        'G1000までToolStripMenuItem23
        '
        Me.G1000までToolStripMenuItem23.Name = "G1000までToolStripMenuItem23"
        Me.G1000までToolStripMenuItem23.Size = New System.Drawing.Size(159, 22)
        Me.G1000までToolStripMenuItem23.Text = "1000gまで(212円）"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.注意事項CToolStripMenuItem, Me.このソフトのバージョンAToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        '注意事項CToolStripMenuItem
        '
        Me.注意事項CToolStripMenuItem.Name = "注意事項CToolStripMenuItem"
        Me.注意事項CToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.注意事項CToolStripMenuItem.Text = "注意事項(&C)"
        '
        'このソフトのバージョンAToolStripMenuItem
        '
        Me.このソフトのバージョンAToolStripMenuItem.Name = "このソフトのバージョンAToolStripMenuItem"
        Me.このソフトのバージョンAToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.このソフトのバージョンAToolStripMenuItem.Text = "このソフトのバージョン(&A)"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Items.AddRange(New Object() {"50gまで", "100gまで", "150gまで", "200gまで", "250gまで", "300gまで", "350gまで", "400gまで", "450gまで", "500gまで", "550gまで", "600gまで", "650gまで", "700gまで", "750gまで", "800gまで", "850gまで", "900gまで", "950gまで", "1000gまで"})
        Me.ListBox1.Location = New System.Drawing.Point(12, 52)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(79, 112)
        Me.ListBox1.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Firebrick
        Me.Label5.Location = New System.Drawing.Point(198, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 21)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "不明"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(113, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "第三種郵便"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(133, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "メール便"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "冊子小包"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(113, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "定形外郵便"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(198, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 21)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "不明"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label8.Location = New System.Drawing.Point(198, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 21)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "不明"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SlateBlue
        Me.Label9.Location = New System.Drawing.Point(198, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 21)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "不明"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(259, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "円"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(259, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "円"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(259, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "円"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(259, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "円"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.透過処理30ToolStripMenuItem, Me.透過処理60ToolStripMenuItem, Me.透過処理をしないNToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem2.Text = "ツール(&T)"
        '
        '透過処理30ToolStripMenuItem
        '
        Me.透過処理30ToolStripMenuItem.Name = "透過処理30ToolStripMenuItem"
        Me.透過処理30ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.透過処理30ToolStripMenuItem.Text = "透過処理　強(&K)"
        '
        '透過処理60ToolStripMenuItem
        '
        Me.透過処理60ToolStripMenuItem.Name = "透過処理60ToolStripMenuItem"
        Me.透過処理60ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.透過処理60ToolStripMenuItem.Text = "透過処理　弱(&J)"
        '
        '透過処理をしないNToolStripMenuItem
        '
        Me.透過処理をしないNToolStripMenuItem.Name = "透過処理をしないNToolStripMenuItem"
        Me.透過処理をしないNToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.透過処理をしないNToolStripMenuItem.Text = "透過処理をしない(&N)"
        '
        'Gまでの範囲メール便80円ToolStripMenuItem
        '
        Me.Gまでの範囲メール便80円ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.G50までToolStripMenuItem4})
        Me.Gまでの範囲メール便80円ToolStripMenuItem.Name = "Gまでの範囲メール便80円ToolStripMenuItem"
        Me.Gまでの範囲メール便80円ToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.Gまでの範囲メール便80円ToolStripMenuItem.Text = "50gまでの範囲(メール便80円)"
        '
        'G50までToolStripMenuItem4
        '
        Me.G50までToolStripMenuItem4.Name = "G50までToolStripMenuItem4"
        Me.G50までToolStripMenuItem4.Size = New System.Drawing.Size(152, 22)
        Me.G50までToolStripMenuItem4.Text = "50gまで(60円)"
        '
        '第三種郵便を計算
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 185)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 212)
        Me.MinimumSize = New System.Drawing.Size(300, 212)
        Me.Name = "第三種郵便を計算"
        Me.Text = "第三種郵便を計算"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 送料SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GまでToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GまでToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GまでToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GまでToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G100までToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G150までToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G200までToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G250までToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G300までToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G350までToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G400までToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G450までToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G500までToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G550までToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G600までToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G650までToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G700までToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G750までToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G800までToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G850までToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G900までToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G950までToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G1000までToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents 注意事項CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents このソフトのバージョンAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 透過処理30ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 透過処理60ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 透過処理をしないNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Gまでの範囲メール便80円ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents G50までToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem

End Class
