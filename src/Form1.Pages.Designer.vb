Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox调试VOX等级1级.Name = "TextBox调试VOX等级1级"
        Me.Label63.AccessibleDescription = Nothing
        Me.Label63.AccessibleName = Nothing
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Font = Nothing
        Me.Label63.Name = "Label63"
        Me.TextBox调试静噪等级9级.AccessibleDescription = Nothing
        Me.TextBox调试静噪等级9级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox调试静噪等级9级, "TextBox调试静噪等级9级")
        Me.TextBox调试静噪等级9级.BackgroundImage = Nothing
        Me.TextBox调试静噪等级9级.Font = Nothing
        Me.TextBox调试静噪等级9级.Name = "TextBox调试静噪等级9级"
        Me.Label调试静噪等级9级.AccessibleDescription = Nothing
        Me.Label调试静噪等级9级.AccessibleName = Nothing
        resources.ApplyResources(Me.Label调试静噪等级9级, "Label调试静噪等级9级")
        Me.Label调试静噪等级9级.Font = Nothing
        Me.Label调试静噪等级9级.Name = "Label调试静噪等级9级"
        Me.TextBox调试静噪等级1级.AccessibleDescription = Nothing
        Me.TextBox调试静噪等级1级.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox调试静噪等级1级, "TextBox调试静噪等级1级")
        Me.TextBox调试静噪等级1级.BackgroundImage = Nothing
        Me.TextBox调试静噪等级1级.Font = Nothing
        Me.TextBox调试静噪等级1级.Name = "TextBox调试静噪等级1级"
        Me.Label调试静噪等级1级.AccessibleDescription = Nothing
        Me.Label调试静噪等级1级.AccessibleName = Nothing
        resources.ApplyResources(Me.Label调试静噪等级1级, "Label调试静噪等级1级")
        Me.Label调试静噪等级1级.Font = Nothing
        Me.Label调试静噪等级1级.Name = "Label调试静噪等级1级"
        Me.Label调试静噪等级.AccessibleDescription = Nothing
        Me.Label调试静噪等级.AccessibleName = Nothing
        resources.ApplyResources(Me.Label调试静噪等级, "Label调试静噪等级")
        Me.Label调试静噪等级.Font = Nothing
        Me.Label调试静噪等级.Name = "Label调试静噪等级"
        Me.GroupBox调试宽带.AccessibleDescription = Nothing
        Me.GroupBox调试宽带.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox调试宽带, "GroupBox调试宽带")
        Me.GroupBox调试宽带.BackgroundImage = Nothing
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4550MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label31)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4095MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label32)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽1750幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label33)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DTMF幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label34)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DCS频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label35)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽CTC频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label54)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label55)
        Me.GroupBox调试宽带.Font = Nothing
        Me.GroupBox调试宽带.Name = "GroupBox调试宽带"
        Me.GroupBox调试宽带.TabStop = False
        Me.TextBox宽4550MHZ频偏.AccessibleDescription = Nothing
        Me.TextBox宽4550MHZ频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽4550MHZ频偏, "TextBox宽4550MHZ频偏")
        Me.TextBox宽4550MHZ频偏.BackgroundImage = Nothing
        Me.TextBox宽4550MHZ频偏.Font = Nothing
        Me.TextBox宽4550MHZ频偏.Name = "TextBox宽4550MHZ频偏"
        Me.Label31.AccessibleDescription = Nothing
        Me.Label31.AccessibleName = Nothing
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Font = Nothing
        Me.Label31.Name = "Label31"
        Me.TextBox宽4095MHZ频偏.AccessibleDescription = Nothing
        Me.TextBox宽4095MHZ频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽4095MHZ频偏, "TextBox宽4095MHZ频偏")
        Me.TextBox宽4095MHZ频偏.BackgroundImage = Nothing
        Me.TextBox宽4095MHZ频偏.Font = Nothing
        Me.TextBox宽4095MHZ频偏.Name = "TextBox宽4095MHZ频偏"
        Me.Label32.AccessibleDescription = Nothing
        Me.Label32.AccessibleName = Nothing
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Font = Nothing
        Me.Label32.Name = "Label32"
        Me.TextBox宽1750幅度.AccessibleDescription = Nothing
        Me.TextBox宽1750幅度.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽1750幅度, "TextBox宽1750幅度")
        Me.TextBox宽1750幅度.BackgroundImage = Nothing
        Me.TextBox宽1750幅度.Font = Nothing
        Me.TextBox宽1750幅度.Name = "TextBox宽1750幅度"
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Font = Nothing
        Me.Label33.Name = "Label33"
        Me.TextBox宽DTMF幅度.AccessibleDescription = Nothing
        Me.TextBox宽DTMF幅度.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽DTMF幅度, "TextBox宽DTMF幅度")
        Me.TextBox宽DTMF幅度.BackgroundImage = Nothing
        Me.TextBox宽DTMF幅度.Font = Nothing
        Me.TextBox宽DTMF幅度.Name = "TextBox宽DTMF幅度"
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Font = Nothing
        Me.Label34.Name = "Label34"
        Me.TextBox宽DCS频偏.AccessibleDescription = Nothing
        Me.TextBox宽DCS频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽DCS频偏, "TextBox宽DCS频偏")
        Me.TextBox宽DCS频偏.BackgroundImage = Nothing
        Me.TextBox宽DCS频偏.Font = Nothing
        Me.TextBox宽DCS频偏.Name = "TextBox宽DCS频偏"
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Font = Nothing
        Me.Label35.Name = "Label35"
        Me.TextBox宽CTC频偏.AccessibleDescription = Nothing
        Me.TextBox宽CTC频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽CTC频偏, "TextBox宽CTC频偏")
        Me.TextBox宽CTC频偏.BackgroundImage = Nothing
        Me.TextBox宽CTC频偏.Font = Nothing
        Me.TextBox宽CTC频偏.Name = "TextBox宽CTC频偏"
        Me.Label54.AccessibleDescription = Nothing
        Me.Label54.AccessibleName = Nothing
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Font = Nothing
        Me.Label54.Name = "Label54"
        Me.TextBox宽频偏.AccessibleDescription = Nothing
        Me.TextBox宽频偏.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox宽频偏, "TextBox宽频偏")
        Me.TextBox宽频偏.BackgroundImage = Nothing
        Me.TextBox宽频偏.Font = Nothing
        Me.TextBox宽频偏.Name = "TextBox宽频偏"
        Me.Label55.AccessibleDescription = Nothing
        Me.Label55.AccessibleName = Nothing
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Font = Nothing
        Me.Label55.Name = "Label55"
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TextBox密码.AccessibleDescription = Nothing
        Me.TextBox密码.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox密码, "TextBox密码")
        Me.TextBox密码.BackgroundImage = Nothing
        Me.TextBox密码.Font = Nothing
        Me.TextBox密码.Name = "TextBox密码"
        Me.Label密码.AccessibleDescription = Nothing
        Me.Label密码.AccessibleName = Nothing
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.Label密码.Font = Nothing
        Me.Label密码.Name = "Label密码"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.ComboBox特殊码延时)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.ComboBox预载波时间)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.CheckBox侧音)
        Me.GroupBox2.Controls.Add(Me.CheckBox显示PTTID)
        Me.GroupBox2.Controls.Add(Me.TextBoxPTTID)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.ComboBoxPTTID发射)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.ComboBox数码延时时间)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.ComboBox首位DTMF码延时)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.ComboBox数码间隔时间)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ComboBox特殊码延时.AccessibleDescription = Nothing
        Me.ComboBox特殊码延时.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox特殊码延时, "ComboBox特殊码延时")
        Me.ComboBox特殊码延时.BackgroundImage = Nothing
        Me.ComboBox特殊码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox特殊码延时.Font = Nothing
        Me.ComboBox特殊码延时.FormattingEnabled = True
        Me.ComboBox特殊码延时.Items.AddRange(New Object() {resources.GetString("ComboBox特殊码延时.Items"), resources.GetString("ComboBox特殊码延时.Items1"), resources.GetString("ComboBox特殊码延时.Items2"), resources.GetString("ComboBox特殊码延时.Items3"), resources.GetString("ComboBox特殊码延时.Items4"), resources.GetString("ComboBox特殊码延时.Items5"), resources.GetString("ComboBox特殊码延时.Items6"), resources.GetString("ComboBox特殊码延时.Items7"), resources.GetString("ComboBox特殊码延时.Items8"), resources.GetString("ComboBox特殊码延时.Items9"), resources.GetString("ComboBox特殊码延时.Items10"), resources.GetString("ComboBox特殊码延时.Items11"), resources.GetString("ComboBox特殊码延时.Items12"), resources.GetString("ComboBox特殊码延时.Items13"), resources.GetString("ComboBox特殊码延时.Items14"), resources.GetString("ComboBox特殊码延时.Items15"), resources.GetString("ComboBox特殊码延时.Items16"), resources.GetString("ComboBox特殊码延时.Items17"), resources.GetString("ComboBox特殊码延时.Items18"), resources.GetString("ComboBox特殊码延时.Items19"), resources.GetString("ComboBox特殊码延时.Items20"), resources.GetString("ComboBox特殊码延时.Items21"), resources.GetString("ComboBox特殊码延时.Items22"), resources.GetString("ComboBox特殊码延时.Items23"), resources.GetString("ComboBox特殊码延时.Items24"), resources.GetString("ComboBox特殊码延时.Items25"), resources.GetString("ComboBox特殊码延时.Items26"), resources.GetString("ComboBox特殊码延时.Items27"), resources.GetString("ComboBox特殊码延时.Items28"), resources.GetString("ComboBox特殊码延时.Items29"), resources.GetString("ComboBox特殊码延时.Items30"), resources.GetString("ComboBox特殊码延时.Items31"), resources.GetString("ComboBox特殊码延时.Items32"), resources.GetString("ComboBox特殊码延时.Items33"), resources.GetString("ComboBox特殊码延时.Items34"), resources.GetString("ComboBox特殊码延时.Items35"), resources.GetString("ComboBox特殊码延时.Items36"), resources.GetString("ComboBox特殊码延时.Items37"), resources.GetString("ComboBox特殊码延时.Items38"), resources.GetString("ComboBox特殊码延时.Items39"), resources.GetString("ComboBox特殊码延时.Items40"), resources.GetString("ComboBox特殊码延时.Items41"), resources.GetString("ComboBox特殊码延时.Items42"), resources.GetString("ComboBox特殊码延时.Items43"), resources.GetString("ComboBox特殊码延时.Items44"), resources.GetString("ComboBox特殊码延时.Items45"), resources.GetString("ComboBox特殊码延时.Items46"), resources.GetString("ComboBox特殊码延时.Items47"), resources.GetString("ComboBox特殊码延时.Items48"), resources.GetString("ComboBox特殊码延时.Items49"), resources.GetString("ComboBox特殊码延时.Items50"), resources.GetString("ComboBox特殊码延时.Items51"), resources.GetString("ComboBox特殊码延时.Items52"), resources.GetString("ComboBox特殊码延时.Items53"), resources.GetString("ComboBox特殊码延时.Items54"), resources.GetString("ComboBox特殊码延时.Items55"), resources.GetString("ComboBox特殊码延时.Items56"), resources.GetString("ComboBox特殊码延时.Items57"), resources.GetString("ComboBox特殊码延时.Items58"), resources.GetString("ComboBox特殊码延时.Items59"), resources.GetString("ComboBox特殊码延时.Items60"), resources.GetString("ComboBox特殊码延时.Items61"), resources.GetString("ComboBox特殊码延时.Items62"), resources.GetString("ComboBox特殊码延时.Items63"), resources.GetString("ComboBox特殊码延时.Items64"), resources.GetString("ComboBox特殊码延时.Items65"), resources.GetString("ComboBox特殊码延时.Items66"), resources.GetString("ComboBox特殊码延时.Items67"), resources.GetString("ComboBox特殊码延时.Items68"), resources.GetString("ComboBox特殊码延时.Items69"), resources.GetString("ComboBox特殊码延时.Items70"), resources.GetString("ComboBox特殊码延时.Items71"), resources.GetString("ComboBox特殊码延时.Items72"), resources.GetString("ComboBox特殊码延时.Items73"), resources.GetString("ComboBox特殊码延时.Items74"), resources.GetString("ComboBox特殊码延时.Items75"), resources.GetString("ComboBox特殊码延时.Items76"), resources.GetString("ComboBox特殊码延时.Items77"), resources.GetString("ComboBox特殊码延时.Items78"), resources.GetString("ComboBox特殊码延时.Items79"), resources.GetString("ComboBox特殊码延时.Items80"), resources.GetString("ComboBox特殊码延时.Items81"), resources.GetString("ComboBox特殊码延时.Items82"), resources.GetString("ComboBox特殊码延时.Items83"), resources.GetString("ComboBox特殊码延时.Items84"), resources.GetString("ComboBox特殊码延时.Items85"), resources.GetString("ComboBox特殊码延时.Items86"), resources.GetString("ComboBox特殊码延时.Items87"), resources.GetString("ComboBox特殊码延时.Items88"), resources.GetString("ComboBox特殊码延时.Items89"), resources.GetString("ComboBox特殊码延时.Items90"), resources.GetString("ComboBox特殊码延时.Items91"), resources.GetString("ComboBox特殊码延时.Items92"), resources.GetString("ComboBox特殊码延时.Items93"), resources.GetString("ComboBox特殊码延时.Items94"), resources.GetString("ComboBox特殊码延时.Items95"), resources.GetString("ComboBox特殊码延时.Items96"), resources.GetString("ComboBox特殊码延时.Items97"), resources.GetString("ComboBox特殊码延时.Items98"), resources.GetString("ComboBox特殊码延时.Items99"), resources.GetString("ComboBox特殊码延时.Items100"), resources.GetString("ComboBox特殊码延时.Items101"), resources.GetString("ComboBox特殊码延时.Items102"), resources.GetString("ComboBox特殊码延时.Items103"), resources.GetString("ComboBox特殊码延时.Items104"), resources.GetString("ComboBox特殊码延时.Items105"), resources.GetString("ComboBox特殊码延时.Items106"), resources.GetString("ComboBox特殊码延时.Items107"), resources.GetString("ComboBox特殊码延时.Items108"), resources.GetString("ComboBox特殊码延时.Items109"), resources.GetString("ComboBox特殊码延时.Items110"), resources.GetString("ComboBox特殊码延时.Items111"), resources.GetString("ComboBox特殊码延时.Items112"), resources.GetString("ComboBox特殊码延时.Items113"), resources.GetString("ComboBox特殊码延时.Items114"), resources.GetString("ComboBox特殊码延时.Items115"), resources.GetString("ComboBox特殊码延时.Items116"), resources.GetString("ComboBox特殊码延时.Items117"), resources.GetString("ComboBox特殊码延时.Items118"), resources.GetString("ComboBox特殊码延时.Items119"), resources.GetString("ComboBox特殊码延时.Items120"), resources.GetString("ComboBox特殊码延时.Items121"), resources.GetString("ComboBox特殊码延时.Items122"), resources.GetString("ComboBox特殊码延时.Items123"), resources.GetString("ComboBox特殊码延时.Items124"), resources.GetString("ComboBox特殊码延时.Items125"), resources.GetString("ComboBox特殊码延时.Items126"), resources.GetString("ComboBox特殊码延时.Items127"), resources.GetString("ComboBox特殊码延时.Items128"), resources.GetString("ComboBox特殊码延时.Items129"), resources.GetString("ComboBox特殊码延时.Items130"), resources.GetString("ComboBox特殊码延时.Items131"), resources.GetString("ComboBox特殊码延时.Items132"), resources.GetString("ComboBox特殊码延时.Items133"), resources.GetString("ComboBox特殊码延时.Items134"), resources.GetString("ComboBox特殊码延时.Items135"), resources.GetString("ComboBox特殊码延时.Items136"), resources.GetString("ComboBox特殊码延时.Items137"), resources.GetString("ComboBox特殊码延时.Items138"), resources.GetString("ComboBox特殊码延时.Items139"), resources.GetString("ComboBox特殊码延时.Items140"), resources.GetString("ComboBox特殊码延时.Items141"), resources.GetString("ComboBox特殊码延时.Items142"), resources.GetString("ComboBox特殊码延时.Items143"), resources.GetString("ComboBox特殊码延时.Items144"), resources.GetString("ComboBox特殊码延时.Items145"), resources.GetString("ComboBox特殊码延时.Items146"), resources.GetString("ComboBox特殊码延时.Items147"), resources.GetString("ComboBox特殊码延时.Items148"), resources.GetString("ComboBox特殊码延时.Items149"), resources.GetString("ComboBox特殊码延时.Items150"), resources.GetString("ComboBox特殊码延时.Items151"), resources.GetString("ComboBox特殊码延时.Items152"), resources.GetString("ComboBox特殊码延时.Items153"), resources.GetString("ComboBox特殊码延时.Items154"), resources.GetString("ComboBox特殊码延时.Items155"), resources.GetString("ComboBox特殊码延时.Items156"), resources.GetString("ComboBox特殊码延时.Items157"), resources.GetString("ComboBox特殊码延时.Items158"), resources.GetString("ComboBox特殊码延时.Items159"), resources.GetString("ComboBox特殊码延时.Items160"), resources.GetString("ComboBox特殊码延时.Items161"), resources.GetString("ComboBox特殊码延时.Items162"), resources.GetString("ComboBox特殊码延时.Items163"), resources.GetString("ComboBox特殊码延时.Items164"), resources.GetString("ComboBox特殊码延时.Items165"), resources.GetString("ComboBox特殊码延时.Items166"), resources.GetString("ComboBox特殊码延时.Items167"), resources.GetString("ComboBox特殊码延时.Items168"), resources.GetString("ComboBox特殊码延时.Items169"), resources.GetString("ComboBox特殊码延时.Items170"), resources.GetString("ComboBox特殊码延时.Items171"), resources.GetString("ComboBox特殊码延时.Items172"), resources.GetString("ComboBox特殊码延时.Items173"), resources.GetString("ComboBox特殊码延时.Items174"), resources.GetString("ComboBox特殊码延时.Items175"), resources.GetString("ComboBox特殊码延时.Items176"), resources.GetString("ComboBox特殊码延时.Items177"), resources.GetString("ComboBox特殊码延时.Items178"), resources.GetString("ComboBox特殊码延时.Items179"), resources.GetString("ComboBox特殊码延时.Items180"), resources.GetString("ComboBox特殊码延时.Items181"), resources.GetString("ComboBox特殊码延时.Items182"), resources.GetString("ComboBox特殊码延时.Items183"), resources.GetString("ComboBox特殊码延时.Items184"), resources.GetString("ComboBox特殊码延时.Items185"), resources.GetString("ComboBox特殊码延时.Items186"), resources.GetString("ComboBox特殊码延时.Items187"), resources.GetString("ComboBox特殊码延时.Items188"), resources.GetString("ComboBox特殊码延时.Items189"), resources.GetString("ComboBox特殊码延时.Items190"), resources.GetString("ComboBox特殊码延时.Items191"), resources.GetString("ComboBox特殊码延时.Items192"), resources.GetString("ComboBox特殊码延时.Items193"), resources.GetString("ComboBox特殊码延时.Items194"), resources.GetString("ComboBox特殊码延时.Items195"), resources.GetString("ComboBox特殊码延时.Items196"), resources.GetString("ComboBox特殊码延时.Items197"), resources.GetString("ComboBox特殊码延时.Items198"), resources.GetString("ComboBox特殊码延时.Items199"), resources.GetString("ComboBox特殊码延时.Items200"), resources.GetString("ComboBox特殊码延时.Items201"), resources.GetString("ComboBox特殊码延时.Items202"), resources.GetString("ComboBox特殊码延时.Items203"), resources.GetString("ComboBox特殊码延时.Items204"), resources.GetString("ComboBox特殊码延时.Items205"), resources.GetString("ComboBox特殊码延时.Items206"), resources.GetString("ComboBox特殊码延时.Items207"), resources.GetString("ComboBox特殊码延时.Items208"), resources.GetString("ComboBox特殊码延时.Items209"), resources.GetString("ComboBox特殊码延时.Items210"), resources.GetString("ComboBox特殊码延时.Items211"), resources.GetString("ComboBox特殊码延时.Items212"), resources.GetString("ComboBox特殊码延时.Items213"), resources.GetString("ComboBox特殊码延时.Items214"), resources.GetString("ComboBox特殊码延时.Items215"), resources.GetString("ComboBox特殊码延时.Items216"), resources.GetString("ComboBox特殊码延时.Items217"), resources.GetString("ComboBox特殊码延时.Items218"), resources.GetString("ComboBox特殊码延时.Items219"), resources.GetString("ComboBox特殊码延时.Items220"), resources.GetString("ComboBox特殊码延时.Items221"), resources.GetString("ComboBox特殊码延时.Items222"), resources.GetString("ComboBox特殊码延时.Items223"), resources.GetString("ComboBox特殊码延时.Items224"), resources.GetString("ComboBox特殊码延时.Items225"), resources.GetString("ComboBox特殊码延时.Items226"), resources.GetString("ComboBox特殊码延时.Items227"), resources.GetString("ComboBox特殊码延时.Items228"), resources.GetString("ComboBox特殊码延时.Items229"), resources.GetString("ComboBox特殊码延时.Items230"), resources.GetString("ComboBox特殊码延时.Items231"), resources.GetString("ComboBox特殊码延时.Items232"), resources.GetString("ComboBox特殊码延时.Items233"), resources.GetString("ComboBox特殊码延时.Items234"), resources.GetString("ComboBox特殊码延时.Items235"), resources.GetString("ComboBox特殊码延时.Items236"), resources.GetString("ComboBox特殊码延时.Items237"), resources.GetString("ComboBox特殊码延时.Items238"), resources.GetString("ComboBox特殊码延时.Items239"), resources.GetString("ComboBox特殊码延时.Items240"), resources.GetString("ComboBox特殊码延时.Items241"), resources.GetString("ComboBox特殊码延时.Items242"), resources.GetString("ComboBox特殊码延时.Items243"), resources.GetString("ComboBox特殊码延时.Items244"), resources.GetString("ComboBox特殊码延时.Items245"), resources.GetString("ComboBox特殊码延时.Items246"), resources.GetString("ComboBox特殊码延时.Items247"), resources.GetString("ComboBox特殊码延时.Items248"), resources.GetString("ComboBox特殊码延时.Items249"), resources.GetString("ComboBox特殊码延时.Items250"), resources.GetString("ComboBox特殊码延时.Items251"), resources.GetString("ComboBox特殊码延时.Items252"), resources.GetString("ComboBox特殊码延时.Items253"), resources.GetString("ComboBox特殊码延时.Items254"), resources.GetString("ComboBox特殊码延时.Items255")})
        Me.ComboBox特殊码延时.Name = "ComboBox特殊码延时"
        Me.Label44.AccessibleDescription = Nothing
        Me.Label44.AccessibleName = Nothing
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Font = Nothing
        Me.Label44.Name = "Label44"
        Me.ComboBox预载波时间.AccessibleDescription = Nothing
        Me.ComboBox预载波时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox预载波时间, "ComboBox预载波时间")
        Me.ComboBox预载波时间.BackgroundImage = Nothing
        Me.ComboBox预载波时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox预载波时间.Font = Nothing
        Me.ComboBox预载波时间.FormattingEnabled = True
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1"), resources.GetString("ComboBox预载波时间.Items2"), resources.GetString("ComboBox预载波时间.Items3"), resources.GetString("ComboBox预载波时间.Items4"), resources.GetString("ComboBox预载波时间.Items5"), resources.GetString("ComboBox预载波时间.Items6"), resources.GetString("ComboBox预载波时间.Items7"), resources.GetString("ComboBox预载波时间.Items8"), resources.GetString("ComboBox预载波时间.Items9"), resources.GetString("ComboBox预载波时间.Items10"), resources.GetString("ComboBox预载波时间.Items11"), resources.GetString("ComboBox预载波时间.Items12"), resources.GetString("ComboBox预载波时间.Items13"), resources.GetString("ComboBox预载波时间.Items14"), resources.GetString("ComboBox预载波时间.Items15"), resources.GetString("ComboBox预载波时间.Items16"), resources.GetString("ComboBox预载波时间.Items17"), resources.GetString("ComboBox预载波时间.Items18"), resources.GetString("ComboBox预载波时间.Items19"), resources.GetString("ComboBox预载波时间.Items20"), resources.GetString("ComboBox预载波时间.Items21"), resources.GetString("ComboBox预载波时间.Items22"), resources.GetString("ComboBox预载波时间.Items23"), resources.GetString("ComboBox预载波时间.Items24"), resources.GetString("ComboBox预载波时间.Items25"), resources.GetString("ComboBox预载波时间.Items26"), resources.GetString("ComboBox预载波时间.Items27"), resources.GetString("ComboBox预载波时间.Items28"), resources.GetString("ComboBox预载波时间.Items29"), resources.GetString("ComboBox预载波时间.Items30"), resources.GetString("ComboBox预载波时间.Items31"), resources.GetString("ComboBox预载波时间.Items32"), resources.GetString("ComboBox预载波时间.Items33"), resources.GetString("ComboBox预载波时间.Items34"), resources.GetString("ComboBox预载波时间.Items35"), resources.GetString("ComboBox预载波时间.Items36"), resources.GetString("ComboBox预载波时间.Items37"), resources.GetString("ComboBox预载波时间.Items38"), resources.GetString("ComboBox预载波时间.Items39"), resources.GetString("ComboBox预载波时间.Items40"), resources.GetString("ComboBox预载波时间.Items41"), resources.GetString("ComboBox预载波时间.Items42"), resources.GetString("ComboBox预载波时间.Items43"), resources.GetString("ComboBox预载波时间.Items44"), resources.GetString("ComboBox预载波时间.Items45"), resources.GetString("ComboBox预载波时间.Items46"), resources.GetString("ComboBox预载波时间.Items47"), resources.GetString("ComboBox预载波时间.Items48"), resources.GetString("ComboBox预载波时间.Items49"), resources.GetString("ComboBox预载波时间.Items50"), resources.GetString("ComboBox预载波时间.Items51"), resources.GetString("ComboBox预载波时间.Items52"), resources.GetString("ComboBox预载波时间.Items53"), resources.GetString("ComboBox预载波时间.Items54"), resources.GetString("ComboBox预载波时间.Items55"), resources.GetString("ComboBox预载波时间.Items56"), resources.GetString("ComboBox预载波时间.Items57"), resources.GetString("ComboBox预载波时间.Items58"), resources.GetString("ComboBox预载波时间.Items59"), resources.GetString("ComboBox预载波时间.Items60"), resources.GetString("ComboBox预载波时间.Items61"), resources.GetString("ComboBox预载波时间.Items62"), resources.GetString("ComboBox预载波时间.Items63"), resources.GetString("ComboBox预载波时间.Items64"), resources.GetString("ComboBox预载波时间.Items65"), resources.GetString("ComboBox预载波时间.Items66"), resources.GetString("ComboBox预载波时间.Items67"), resources.GetString("ComboBox预载波时间.Items68"), resources.GetString("ComboBox预载波时间.Items69"), resources.GetString("ComboBox预载波时间.Items70"), resources.GetString("ComboBox预载波时间.Items71"), resources.GetString("ComboBox预载波时间.Items72"), resources.GetString("ComboBox预载波时间.Items73"), resources.GetString("ComboBox预载波时间.Items74"), resources.GetString("ComboBox预载波时间.Items75"), resources.GetString("ComboBox预载波时间.Items76"), resources.GetString("ComboBox预载波时间.Items77"), resources.GetString("ComboBox预载波时间.Items78"), resources.GetString("ComboBox预载波时间.Items79"), resources.GetString("ComboBox预载波时间.Items80"), resources.GetString("ComboBox预载波时间.Items81"), resources.GetString("ComboBox预载波时间.Items82"), resources.GetString("ComboBox预载波时间.Items83"), resources.GetString("ComboBox预载波时间.Items84"), resources.GetString("ComboBox预载波时间.Items85"), resources.GetString("ComboBox预载波时间.Items86"), resources.GetString("ComboBox预载波时间.Items87"), resources.GetString("ComboBox预载波时间.Items88"), resources.GetString("ComboBox预载波时间.Items89"), resources.GetString("ComboBox预载波时间.Items90"), resources.GetString("ComboBox预载波时间.Items91"), resources.GetString("ComboBox预载波时间.Items92"), resources.GetString("ComboBox预载波时间.Items93"), resources.GetString("ComboBox预载波时间.Items94"), resources.GetString("ComboBox预载波时间.Items95"), resources.GetString("ComboBox预载波时间.Items96"), resources.GetString("ComboBox预载波时间.Items97"), resources.GetString("ComboBox预载波时间.Items98"), resources.GetString("ComboBox预载波时间.Items99"), resources.GetString("ComboBox预载波时间.Items100"), resources.GetString("ComboBox预载波时间.Items101"), resources.GetString("ComboBox预载波时间.Items102"), resources.GetString("ComboBox预载波时间.Items103"), resources.GetString("ComboBox预载波时间.Items104"), resources.GetString("ComboBox预载波时间.Items105"), resources.GetString("ComboBox预载波时间.Items106"), resources.GetString("ComboBox预载波时间.Items107"), resources.GetString("ComboBox预载波时间.Items108"), resources.GetString("ComboBox预载波时间.Items109"), resources.GetString("ComboBox预载波时间.Items110"), resources.GetString("ComboBox预载波时间.Items111"), resources.GetString("ComboBox预载波时间.Items112"), resources.GetString("ComboBox预载波时间.Items113"), resources.GetString("ComboBox预载波时间.Items114"), resources.GetString("ComboBox预载波时间.Items115"), resources.GetString("ComboBox预载波时间.Items116"), resources.GetString("ComboBox预载波时间.Items117"), resources.GetString("ComboBox预载波时间.Items118"), resources.GetString("ComboBox预载波时间.Items119"), resources.GetString("ComboBox预载波时间.Items120"), resources.GetString("ComboBox预载波时间.Items121"), resources.GetString("ComboBox预载波时间.Items122"), resources.GetString("ComboBox预载波时间.Items123"), resources.GetString("ComboBox预载波时间.Items124"), resources.GetString("ComboBox预载波时间.Items125"), resources.GetString("ComboBox预载波时间.Items126"), resources.GetString("ComboBox预载波时间.Items127"), resources.GetString("ComboBox预载波时间.Items128"), resources.GetString("ComboBox预载波时间.Items129"), resources.GetString("ComboBox预载波时间.Items130"), resources.GetString("ComboBox预载波时间.Items131"), resources.GetString("ComboBox预载波时间.Items132"), resources.GetString("ComboBox预载波时间.Items133"), resources.GetString("ComboBox预载波时间.Items134"), resources.GetString("ComboBox预载波时间.Items135"), resources.GetString("ComboBox预载波时间.Items136"), resources.GetString("ComboBox预载波时间.Items137"), resources.GetString("ComboBox预载波时间.Items138"), resources.GetString("ComboBox预载波时间.Items139"), resources.GetString("ComboBox预载波时间.Items140"), resources.GetString("ComboBox预载波时间.Items141"), resources.GetString("ComboBox预载波时间.Items142"), resources.GetString("ComboBox预载波时间.Items143"), resources.GetString("ComboBox预载波时间.Items144"), resources.GetString("ComboBox预载波时间.Items145"), resources.GetString("ComboBox预载波时间.Items146"), resources.GetString("ComboBox预载波时间.Items147"), resources.GetString("ComboBox预载波时间.Items148"), resources.GetString("ComboBox预载波时间.Items149"), resources.GetString("ComboBox预载波时间.Items150"), resources.GetString("ComboBox预载波时间.Items151"), resources.GetString("ComboBox预载波时间.Items152"), resources.GetString("ComboBox预载波时间.Items153"), resources.GetString("ComboBox预载波时间.Items154"), resources.GetString("ComboBox预载波时间.Items155"), resources.GetString("ComboBox预载波时间.Items156"), resources.GetString("ComboBox预载波时间.Items157"), resources.GetString("ComboBox预载波时间.Items158"), resources.GetString("ComboBox预载波时间.Items159"), resources.GetString("ComboBox预载波时间.Items160"), resources.GetString("ComboBox预载波时间.Items161"), resources.GetString("ComboBox预载波时间.Items162"), resources.GetString("ComboBox预载波时间.Items163"), resources.GetString("ComboBox预载波时间.Items164"), resources.GetString("ComboBox预载波时间.Items165"), resources.GetString("ComboBox预载波时间.Items166"), resources.GetString("ComboBox预载波时间.Items167"), resources.GetString("ComboBox预载波时间.Items168"), resources.GetString("ComboBox预载波时间.Items169"), resources.GetString("ComboBox预载波时间.Items170"), resources.GetString("ComboBox预载波时间.Items171"), resources.GetString("ComboBox预载波时间.Items172"), resources.GetString("ComboBox预载波时间.Items173"), resources.GetString("ComboBox预载波时间.Items174"), resources.GetString("ComboBox预载波时间.Items175"), resources.GetString("ComboBox预载波时间.Items176"), resources.GetString("ComboBox预载波时间.Items177"), resources.GetString("ComboBox预载波时间.Items178"), resources.GetString("ComboBox预载波时间.Items179"), resources.GetString("ComboBox预载波时间.Items180"), resources.GetString("ComboBox预载波时间.Items181"), resources.GetString("ComboBox预载波时间.Items182"), resources.GetString("ComboBox预载波时间.Items183"), resources.GetString("ComboBox预载波时间.Items184"), resources.GetString("ComboBox预载波时间.Items185"), resources.GetString("ComboBox预载波时间.Items186"), resources.GetString("ComboBox预载波时间.Items187"), resources.GetString("ComboBox预载波时间.Items188"), resources.GetString("ComboBox预载波时间.Items189"), resources.GetString("ComboBox预载波时间.Items190"), resources.GetString("ComboBox预载波时间.Items191"), resources.GetString("ComboBox预载波时间.Items192"), resources.GetString("ComboBox预载波时间.Items193"), resources.GetString("ComboBox预载波时间.Items194"), resources.GetString("ComboBox预载波时间.Items195"), resources.GetString("ComboBox预载波时间.Items196"), resources.GetString("ComboBox预载波时间.Items197"), resources.GetString("ComboBox预载波时间.Items198"), resources.GetString("ComboBox预载波时间.Items199"), resources.GetString("ComboBox预载波时间.Items200"), resources.GetString("ComboBox预载波时间.Items201"), resources.GetString("ComboBox预载波时间.Items202"), resources.GetString("ComboBox预载波时间.Items203"), resources.GetString("ComboBox预载波时间.Items204"), resources.GetString("ComboBox预载波时间.Items205"), resources.GetString("ComboBox预载波时间.Items206"), resources.GetString("ComboBox预载波时间.Items207"), resources.GetString("ComboBox预载波时间.Items208"), resources.GetString("ComboBox预载波时间.Items209"), resources.GetString("ComboBox预载波时间.Items210"), resources.GetString("ComboBox预载波时间.Items211"), resources.GetString("ComboBox预载波时间.Items212"), resources.GetString("ComboBox预载波时间.Items213"), resources.GetString("ComboBox预载波时间.Items214"), resources.GetString("ComboBox预载波时间.Items215"), resources.GetString("ComboBox预载波时间.Items216"), resources.GetString("ComboBox预载波时间.Items217"), resources.GetString("ComboBox预载波时间.Items218"), resources.GetString("ComboBox预载波时间.Items219"), resources.GetString("ComboBox预载波时间.Items220"), resources.GetString("ComboBox预载波时间.Items221"), resources.GetString("ComboBox预载波时间.Items222"), resources.GetString("ComboBox预载波时间.Items223"), resources.GetString("ComboBox预载波时间.Items224"), resources.GetString("ComboBox预载波时间.Items225"), resources.GetString("ComboBox预载波时间.Items226"), resources.GetString("ComboBox预载波时间.Items227"), resources.GetString("ComboBox预载波时间.Items228"), resources.GetString("ComboBox预载波时间.Items229"), resources.GetString("ComboBox预载波时间.Items230"), resources.GetString("ComboBox预载波时间.Items231"), resources.GetString("ComboBox预载波时间.Items232"), resources.GetString("ComboBox预载波时间.Items233"), resources.GetString("ComboBox预载波时间.Items234"), resources.GetString("ComboBox预载波时间.Items235"), resources.GetString("ComboBox预载波时间.Items236"), resources.GetString("ComboBox预载波时间.Items237"), resources.GetString("ComboBox预载波时间.Items238"), resources.GetString("ComboBox预载波时间.Items239"), resources.GetString("ComboBox预载波时间.Items240"), resources.GetString("ComboBox预载波时间.Items241"), resources.GetString("ComboBox预载波时间.Items242"), resources.GetString("ComboBox预载波时间.Items243"), resources.GetString("ComboBox预载波时间.Items244"), resources.GetString("ComboBox预载波时间.Items245"), resources.GetString("ComboBox预载波时间.Items246"), resources.GetString("ComboBox预载波时间.Items247"), resources.GetString("ComboBox预载波时间.Items248"), resources.GetString("ComboBox预载波时间.Items249"), resources.GetString("ComboBox预载波时间.Items250"), resources.GetString("ComboBox预载波时间.Items251"), resources.GetString("ComboBox预载波时间.Items252"), resources.GetString("ComboBox预载波时间.Items253"), resources.GetString("ComboBox预载波时间.Items254"), resources.GetString("ComboBox预载波时间.Items255")})
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        Me.Label43.AccessibleDescription = Nothing
        Me.Label43.AccessibleName = Nothing
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Font = Nothing
        Me.Label43.Name = "Label43"
        Me.CheckBox侧音.AccessibleDescription = Nothing
        Me.CheckBox侧音.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.BackgroundImage = Nothing
        Me.CheckBox侧音.Font = Nothing
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        Me.CheckBox显示PTTID.AccessibleDescription = Nothing
        Me.CheckBox显示PTTID.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox显示PTTID, "CheckBox显示PTTID")
        Me.CheckBox显示PTTID.BackgroundImage = Nothing
        Me.CheckBox显示PTTID.Font = Nothing
        Me.CheckBox显示PTTID.Name = "CheckBox显示PTTID"
        Me.CheckBox显示PTTID.UseVisualStyleBackColor = True
        Me.TextBoxPTTID.AccessibleDescription = Nothing
        Me.TextBoxPTTID.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBoxPTTID, "TextBoxPTTID")
        Me.TextBoxPTTID.BackgroundImage = Nothing
        Me.TextBoxPTTID.Font = Nothing
        Me.TextBoxPTTID.Name = "TextBoxPTTID"
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Font = Nothing
        Me.Label21.Name = "Label21"
        Me.ComboBoxPTTID发射.AccessibleDescription = Nothing
        Me.ComboBoxPTTID发射.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxPTTID发射, "ComboBoxPTTID发射")
        Me.ComboBoxPTTID发射.BackgroundImage = Nothing
        Me.ComboBoxPTTID发射.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID发射.Font = Nothing
        Me.ComboBoxPTTID发射.FormattingEnabled = True
        Me.ComboBoxPTTID发射.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID发射.Items"), resources.GetString("ComboBoxPTTID发射.Items1"), resources.GetString("ComboBoxPTTID发射.Items2"), resources.GetString("ComboBoxPTTID发射.Items3")})
        Me.ComboBoxPTTID发射.Name = "ComboBoxPTTID发射"
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Font = Nothing
        Me.Label20.Name = "Label20"
        Me.ComboBox数码延时时间.AccessibleDescription = Nothing
        Me.ComboBox数码延时时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox数码延时时间, "ComboBox数码延时时间")
        Me.ComboBox数码延时时间.BackgroundImage = Nothing
        Me.ComboBox数码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox数码延时时间.Font = Nothing
        Me.ComboBox数码延时时间.FormattingEnabled = True
        Me.ComboBox数码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码延时时间.Items"), resources.GetString("ComboBox数码延时时间.Items1"), resources.GetString("ComboBox数码延时时间.Items2"), resources.GetString("ComboBox数码延时时间.Items3"), resources.GetString("ComboBox数码延时时间.Items4"), resources.GetString("ComboBox数码延时时间.Items5"), resources.GetString("ComboBox数码延时时间.Items6"), resources.GetString("ComboBox数码延时时间.Items7"), resources.GetString("ComboBox数码延时时间.Items8"), resources.GetString("ComboBox数码延时时间.Items9"), resources.GetString("ComboBox数码延时时间.Items10"), resources.GetString("ComboBox数码延时时间.Items11"), resources.GetString("ComboBox数码延时时间.Items12"), resources.GetString("ComboBox数码延时时间.Items13"), resources.GetString("ComboBox数码延时时间.Items14"), resources.GetString("ComboBox数码延时时间.Items15"), resources.GetString("ComboBox数码延时时间.Items16"), resources.GetString("ComboBox数码延时时间.Items17"), resources.GetString("ComboBox数码延时时间.Items18"), resources.GetString("ComboBox数码延时时间.Items19"), resources.GetString("ComboBox数码延时时间.Items20"), resources.GetString("ComboBox数码延时时间.Items21"), resources.GetString("ComboBox数码延时时间.Items22"), resources.GetString("ComboBox数码延时时间.Items23"), resources.GetString("ComboBox数码延时时间.Items24"), resources.GetString("ComboBox数码延时时间.Items25"), resources.GetString("ComboBox数码延时时间.Items26"), resources.GetString("ComboBox数码延时时间.Items27"), resources.GetString("ComboBox数码延时时间.Items28"), resources.GetString("ComboBox数码延时时间.Items29"), resources.GetString("ComboBox数码延时时间.Items30"), resources.GetString("ComboBox数码延时时间.Items31"), resources.GetString("ComboBox数码延时时间.Items32"), resources.GetString("ComboBox数码延时时间.Items33"), resources.GetString("ComboBox数码延时时间.Items34"), resources.GetString("ComboBox数码延时时间.Items35"), resources.GetString("ComboBox数码延时时间.Items36"), resources.GetString("ComboBox数码延时时间.Items37"), resources.GetString("ComboBox数码延时时间.Items38"), resources.GetString("ComboBox数码延时时间.Items39"), resources.GetString("ComboBox数码延时时间.Items40"), resources.GetString("ComboBox数码延时时间.Items41"), resources.GetString("ComboBox数码延时时间.Items42"), resources.GetString("ComboBox数码延时时间.Items43"), resources.GetString("ComboBox数码延时时间.Items44"), resources.GetString("ComboBox数码延时时间.Items45"), resources.GetString("ComboBox数码延时时间.Items46"), resources.GetString("ComboBox数码延时时间.Items47"), resources.GetString("ComboBox数码延时时间.Items48"), resources.GetString("ComboBox数码延时时间.Items49"), resources.GetString("ComboBox数码延时时间.Items50"), resources.GetString("ComboBox数码延时时间.Items51"), resources.GetString("ComboBox数码延时时间.Items52"), resources.GetString("ComboBox数码延时时间.Items53"), resources.GetString("ComboBox数码延时时间.Items54"), resources.GetString("ComboBox数码延时时间.Items55"), resources.GetString("ComboBox数码延时时间.Items56"), resources.GetString("ComboBox数码延时时间.Items57"), resources.GetString("ComboBox数码延时时间.Items58"), resources.GetString("ComboBox数码延时时间.Items59"), resources.GetString("ComboBox数码延时时间.Items60"), resources.GetString("ComboBox数码延时时间.Items61"), resources.GetString("ComboBox数码延时时间.Items62"), resources.GetString("ComboBox数码延时时间.Items63"), resources.GetString("ComboBox数码延时时间.Items64"), resources.GetString("ComboBox数码延时时间.Items65"), resources.GetString("ComboBox数码延时时间.Items66"), resources.GetString("ComboBox数码延时时间.Items67"), resources.GetString("ComboBox数码延时时间.Items68"), resources.GetString("ComboBox数码延时时间.Items69"), resources.GetString("ComboBox数码延时时间.Items70"), resources.GetString("ComboBox数码延时时间.Items71"), resources.GetString("ComboBox数码延时时间.Items72"), resources.GetString("ComboBox数码延时时间.Items73"), resources.GetString("ComboBox数码延时时间.Items74"), resources.GetString("ComboBox数码延时时间.Items75"), resources.GetString("ComboBox数码延时时间.Items76"), resources.GetString("ComboBox数码延时时间.Items77"), resources.GetString("ComboBox数码延时时间.Items78"), resources.GetString("ComboBox数码延时时间.Items79"), resources.GetString("ComboBox数码延时时间.Items80"), resources.GetString("ComboBox数码延时时间.Items81"), resources.GetString("ComboBox数码延时时间.Items82"), resources.GetString("ComboBox数码延时时间.Items83"), resources.GetString("ComboBox数码延时时间.Items84"), resources.GetString("ComboBox数码延时时间.Items85"), resources.GetString("ComboBox数码延时时间.Items86"), resources.GetString("ComboBox数码延时时间.Items87"), resources.GetString("ComboBox数码延时时间.Items88"), resources.GetString("ComboBox数码延时时间.Items89"), resources.GetString("ComboBox数码延时时间.Items90"), resources.GetString("ComboBox数码延时时间.Items91"), resources.GetString("ComboBox数码延时时间.Items92"), resources.GetString("ComboBox数码延时时间.Items93"), resources.GetString("ComboBox数码延时时间.Items94"), resources.GetString("ComboBox数码延时时间.Items95"), resources.GetString("ComboBox数码延时时间.Items96"), resources.GetString("ComboBox数码延时时间.Items97"), resources.GetString("ComboBox数码延时时间.Items98"), resources.GetString("ComboBox数码延时时间.Items99"), resources.GetString("ComboBox数码延时时间.Items100"), resources.GetString("ComboBox数码延时时间.Items101"), resources.GetString("ComboBox数码延时时间.Items102"), resources.GetString("ComboBox数码延时时间.Items103"), resources.GetString("ComboBox数码延时时间.Items104"), resources.GetString("ComboBox数码延时时间.Items105"), resources.GetString("ComboBox数码延时时间.Items106"), resources.GetString("ComboBox数码延时时间.Items107"), resources.GetString("ComboBox数码延时时间.Items108"), resources.GetString("ComboBox数码延时时间.Items109"), resources.GetString("ComboBox数码延时时间.Items110"), resources.GetString("ComboBox数码延时时间.Items111"), resources.GetString("ComboBox数码延时时间.Items112"), resources.GetString("ComboBox数码延时时间.Items113"), resources.GetString("ComboBox数码延时时间.Items114"), resources.GetString("ComboBox数码延时时间.Items115"), resources.GetString("ComboBox数码延时时间.Items116"), resources.GetString("ComboBox数码延时时间.Items117"), resources.GetString("ComboBox数码延时时间.Items118"), resources.GetString("ComboBox数码延时时间.Items119"), resources.GetString("ComboBox数码延时时间.Items120"), resources.GetString("ComboBox数码延时时间.Items121"), resources.GetString("ComboBox数码延时时间.Items122"), resources.GetString("ComboBox数码延时时间.Items123"), resources.GetString("ComboBox数码延时时间.Items124"), resources.GetString("ComboBox数码延时时间.Items125"), resources.GetString("ComboBox数码延时时间.Items126"), resources.GetString("ComboBox数码延时时间.Items127"), resources.GetString("ComboBox数码延时时间.Items128"), resources.GetString("ComboBox数码延时时间.Items129"), resources.GetString("ComboBox数码延时时间.Items130"), resources.GetString("ComboBox数码延时时间.Items131"), resources.GetString("ComboBox数码延时时间.Items132"), resources.GetString("ComboBox数码延时时间.Items133"), resources.GetString("ComboBox数码延时时间.Items134"), resources.GetString("ComboBox数码延时时间.Items135"), resources.GetString("ComboBox数码延时时间.Items136"), resources.GetString("ComboBox数码延时时间.Items137"), resources.GetString("ComboBox数码延时时间.Items138"), resources.GetString("ComboBox数码延时时间.Items139"), resources.GetString("ComboBox数码延时时间.Items140"), resources.GetString("ComboBox数码延时时间.Items141"), resources.GetString("ComboBox数码延时时间.Items142"), resources.GetString("ComboBox数码延时时间.Items143"), resources.GetString("ComboBox数码延时时间.Items144"), resources.GetString("ComboBox数码延时时间.Items145"), resources.GetString("ComboBox数码延时时间.Items146"), resources.GetString("ComboBox数码延时时间.Items147"), resources.GetString("ComboBox数码延时时间.Items148"), resources.GetString("ComboBox数码延时时间.Items149"), resources.GetString("ComboBox数码延时时间.Items150"), resources.GetString("ComboBox数码延时时间.Items151"), resources.GetString("ComboBox数码延时时间.Items152"), resources.GetString("ComboBox数码延时时间.Items153"), resources.GetString("ComboBox数码延时时间.Items154"), resources.GetString("ComboBox数码延时时间.Items155"), resources.GetString("ComboBox数码延时时间.Items156"), resources.GetString("ComboBox数码延时时间.Items157"), resources.GetString("ComboBox数码延时时间.Items158"), resources.GetString("ComboBox数码延时时间.Items159"), resources.GetString("ComboBox数码延时时间.Items160"), resources.GetString("ComboBox数码延时时间.Items161"), resources.GetString("ComboBox数码延时时间.Items162"), resources.GetString("ComboBox数码延时时间.Items163"), resources.GetString("ComboBox数码延时时间.Items164"), resources.GetString("ComboBox数码延时时间.Items165"), resources.GetString("ComboBox数码延时时间.Items166"), resources.GetString("ComboBox数码延时时间.Items167"), resources.GetString("ComboBox数码延时时间.Items168"), resources.GetString("ComboBox数码延时时间.Items169"), resources.GetString("ComboBox数码延时时间.Items170"), resources.GetString("ComboBox数码延时时间.Items171"), resources.GetString("ComboBox数码延时时间.Items172"), resources.GetString("ComboBox数码延时时间.Items173"), resources.GetString("ComboBox数码延时时间.Items174"), resources.GetString("ComboBox数码延时时间.Items175"), resources.GetString("ComboBox数码延时时间.Items176"), resources.GetString("ComboBox数码延时时间.Items177"), resources.GetString("ComboBox数码延时时间.Items178"), resources.GetString("ComboBox数码延时时间.Items179"), resources.GetString("ComboBox数码延时时间.Items180"), resources.GetString("ComboBox数码延时时间.Items181"), resources.GetString("ComboBox数码延时时间.Items182"), resources.GetString("ComboBox数码延时时间.Items183"), resources.GetString("ComboBox数码延时时间.Items184"), resources.GetString("ComboBox数码延时时间.Items185"), resources.GetString("ComboBox数码延时时间.Items186"), resources.GetString("ComboBox数码延时时间.Items187"), resources.GetString("ComboBox数码延时时间.Items188"), resources.GetString("ComboBox数码延时时间.Items189"), resources.GetString("ComboBox数码延时时间.Items190"), resources.GetString("ComboBox数码延时时间.Items191"), resources.GetString("ComboBox数码延时时间.Items192"), resources.GetString("ComboBox数码延时时间.Items193"), resources.GetString("ComboBox数码延时时间.Items194"), resources.GetString("ComboBox数码延时时间.Items195"), resources.GetString("ComboBox数码延时时间.Items196"), resources.GetString("ComboBox数码延时时间.Items197"), resources.GetString("ComboBox数码延时时间.Items198"), resources.GetString("ComboBox数码延时时间.Items199"), resources.GetString("ComboBox数码延时时间.Items200"), resources.GetString("ComboBox数码延时时间.Items201"), resources.GetString("ComboBox数码延时时间.Items202"), resources.GetString("ComboBox数码延时时间.Items203"), resources.GetString("ComboBox数码延时时间.Items204"), resources.GetString("ComboBox数码延时时间.Items205"), resources.GetString("ComboBox数码延时时间.Items206"), resources.GetString("ComboBox数码延时时间.Items207"), resources.GetString("ComboBox数码延时时间.Items208"), resources.GetString("ComboBox数码延时时间.Items209"), resources.GetString("ComboBox数码延时时间.Items210"), resources.GetString("ComboBox数码延时时间.Items211"), resources.GetString("ComboBox数码延时时间.Items212"), resources.GetString("ComboBox数码延时时间.Items213"), resources.GetString("ComboBox数码延时时间.Items214"), resources.GetString("ComboBox数码延时时间.Items215"), resources.GetString("ComboBox数码延时时间.Items216"), resources.GetString("ComboBox数码延时时间.Items217"), resources.GetString("ComboBox数码延时时间.Items218"), resources.GetString("ComboBox数码延时时间.Items219"), resources.GetString("ComboBox数码延时时间.Items220"), resources.GetString("ComboBox数码延时时间.Items221"), resources.GetString("ComboBox数码延时时间.Items222"), resources.GetString("ComboBox数码延时时间.Items223"), resources.GetString("ComboBox数码延时时间.Items224"), resources.GetString("ComboBox数码延时时间.Items225"), resources.GetString("ComboBox数码延时时间.Items226"), resources.GetString("ComboBox数码延时时间.Items227"), resources.GetString("ComboBox数码延时时间.Items228"), resources.GetString("ComboBox数码延时时间.Items229"), resources.GetString("ComboBox数码延时时间.Items230"), resources.GetString("ComboBox数码延时时间.Items231"), resources.GetString("ComboBox数码延时时间.Items232"), resources.GetString("ComboBox数码延时时间.Items233"), resources.GetString("ComboBox数码延时时间.Items234"), resources.GetString("ComboBox数码延时时间.Items235"), resources.GetString("ComboBox数码延时时间.Items236"), resources.GetString("ComboBox数码延时时间.Items237"), resources.GetString("ComboBox数码延时时间.Items238"), resources.GetString("ComboBox数码延时时间.Items239"), resources.GetString("ComboBox数码延时时间.Items240"), resources.GetString("ComboBox数码延时时间.Items241"), resources.GetString("ComboBox数码延时时间.Items242"), resources.GetString("ComboBox数码延时时间.Items243"), resources.GetString("ComboBox数码延时时间.Items244"), resources.GetString("ComboBox数码延时时间.Items245"), resources.GetString("ComboBox数码延时时间.Items246"), resources.GetString("ComboBox数码延时时间.Items247"), resources.GetString("ComboBox数码延时时间.Items248"), resources.GetString("ComboBox数码延时时间.Items249"), resources.GetString("ComboBox数码延时时间.Items250"), resources.GetString("ComboBox数码延时时间.Items251"), resources.GetString("ComboBox数码延时时间.Items252"), resources.GetString("ComboBox数码延时时间.Items253"), resources.GetString("ComboBox数码延时时间.Items254"), resources.GetString("ComboBox数码延时时间.Items255")})
        Me.ComboBox数码延时时间.Name = "ComboBox数码延时时间"
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Font = Nothing
        Me.Label25.Name = "Label25"
        Me.ComboBox首位DTMF码延时.AccessibleDescription = Nothing
        Me.ComboBox首位DTMF码延时.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox首位DTMF码延时, "ComboBox首位DTMF码延时")
        Me.ComboBox首位DTMF码延时.BackgroundImage = Nothing
        Me.ComboBox首位DTMF码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox首位DTMF码延时.Font = Nothing
        Me.ComboBox首位DTMF码延时.FormattingEnabled = True
        Me.ComboBox首位DTMF码延时.Items.AddRange(New Object() {resources.GetString("ComboBox首位DTMF码延时.Items"), resources.GetString("ComboBox首位DTMF码延时.Items1"), resources.GetString("ComboBox首位DTMF码延时.Items2"), resources.GetString("ComboBox首位DTMF码延时.Items3"), resources.GetString("ComboBox首位DTMF码延时.Items4"), resources.GetString("ComboBox首位DTMF码延时.Items5"), resources.GetString("ComboBox首位DTMF码延时.Items6"), resources.GetString("ComboBox首位DTMF码延时.Items7"), resources.GetString("ComboBox首位DTMF码延时.Items8"), resources.GetString("ComboBox首位DTMF码延时.Items9"), resources.GetString("ComboBox首位DTMF码延时.Items10"), resources.GetString("ComboBox首位DTMF码延时.Items11"), resources.GetString("ComboBox首位DTMF码延时.Items12"), resources.GetString("ComboBox首位DTMF码延时.Items13"), resources.GetString("ComboBox首位DTMF码延时.Items14"), resources.GetString("ComboBox首位DTMF码延时.Items15"), resources.GetString("ComboBox首位DTMF码延时.Items16"), resources.GetString("ComboBox首位DTMF码延时.Items17"), resources.GetString("ComboBox首位DTMF码延时.Items18"), resources.GetString("ComboBox首位DTMF码延时.Items19"), resources.GetString("ComboBox首位DTMF码延时.Items20"), resources.GetString("ComboBox首位DTMF码延时.Items21"), resources.GetString("ComboBox首位DTMF码延时.Items22"), resources.GetString("ComboBox首位DTMF码延时.Items23"), resources.GetString("ComboBox首位DTMF码延时.Items24"), resources.GetString("ComboBox首位DTMF码延时.Items25"), resources.GetString("ComboBox首位DTMF码延时.Items26"), resources.GetString("ComboBox首位DTMF码延时.Items27"), resources.GetString("ComboBox首位DTMF码延时.Items28"), resources.GetString("ComboBox首位DTMF码延时.Items29"), resources.GetString("ComboBox首位DTMF码延时.Items30"), resources.GetString("ComboBox首位DTMF码延时.Items31"), resources.GetString("ComboBox首位DTMF码延时.Items32"), resources.GetString("ComboBox首位DTMF码延时.Items33"), resources.GetString("ComboBox首位DTMF码延时.Items34"), resources.GetString("ComboBox首位DTMF码延时.Items35"), resources.GetString("ComboBox首位DTMF码延时.Items36"), resources.GetString("ComboBox首位DTMF码延时.Items37"), resources.GetString("ComboBox首位DTMF码延时.Items38"), resources.GetString("ComboBox首位DTMF码延时.Items39"), resources.GetString("ComboBox首位DTMF码延时.Items40"), resources.GetString("ComboBox首位DTMF码延时.Items41"), resources.GetString("ComboBox首位DTMF码延时.Items42"), resources.GetString("ComboBox首位DTMF码延时.Items43"), resources.GetString("ComboBox首位DTMF码延时.Items44"), resources.GetString("ComboBox首位DTMF码延时.Items45"), resources.GetString("ComboBox首位DTMF码延时.Items46"), resources.GetString("ComboBox首位DTMF码延时.Items47"), resources.GetString("ComboBox首位DTMF码延时.Items48"), resources.GetString("ComboBox首位DTMF码延时.Items49"), resources.GetString("ComboBox首位DTMF码延时.Items50"), resources.GetString("ComboBox首位DTMF码延时.Items51"), resources.GetString("ComboBox首位DTMF码延时.Items52"), resources.GetString("ComboBox首位DTMF码延时.Items53"), resources.GetString("ComboBox首位DTMF码延时.Items54"), resources.GetString("ComboBox首位DTMF码延时.Items55"), resources.GetString("ComboBox首位DTMF码延时.Items56"), resources.GetString("ComboBox首位DTMF码延时.Items57"), resources.GetString("ComboBox首位DTMF码延时.Items58"), resources.GetString("ComboBox首位DTMF码延时.Items59"), resources.GetString("ComboBox首位DTMF码延时.Items60"), resources.GetString("ComboBox首位DTMF码延时.Items61"), resources.GetString("ComboBox首位DTMF码延时.Items62"), resources.GetString("ComboBox首位DTMF码延时.Items63"), resources.GetString("ComboBox首位DTMF码延时.Items64"), resources.GetString("ComboBox首位DTMF码延时.Items65"), resources.GetString("ComboBox首位DTMF码延时.Items66"), resources.GetString("ComboBox首位DTMF码延时.Items67"), resources.GetString("ComboBox首位DTMF码延时.Items68"), resources.GetString("ComboBox首位DTMF码延时.Items69"), resources.GetString("ComboBox首位DTMF码延时.Items70"), resources.GetString("ComboBox首位DTMF码延时.Items71"), resources.GetString("ComboBox首位DTMF码延时.Items72"), resources.GetString("ComboBox首位DTMF码延时.Items73"), resources.GetString("ComboBox首位DTMF码延时.Items74"), resources.GetString("ComboBox首位DTMF码延时.Items75"), resources.GetString("ComboBox首位DTMF码延时.Items76"), resources.GetString("ComboBox首位DTMF码延时.Items77"), resources.GetString("ComboBox首位DTMF码延时.Items78"), resources.GetString("ComboBox首位DTMF码延时.Items79"), resources.GetString("ComboBox首位DTMF码延时.Items80"), resources.GetString("ComboBox首位DTMF码延时.Items81"), resources.GetString("ComboBox首位DTMF码延时.Items82"), resources.GetString("ComboBox首位DTMF码延时.Items83"), resources.GetString("ComboBox首位DTMF码延时.Items84"), resources.GetString("ComboBox首位DTMF码延时.Items85"), resources.GetString("ComboBox首位DTMF码延时.Items86"), resources.GetString("ComboBox首位DTMF码延时.Items87"), resources.GetString("ComboBox首位DTMF码延时.Items88"), resources.GetString("ComboBox首位DTMF码延时.Items89"), resources.GetString("ComboBox首位DTMF码延时.Items90"), resources.GetString("ComboBox首位DTMF码延时.Items91"), resources.GetString("ComboBox首位DTMF码延时.Items92"), resources.GetString("ComboBox首位DTMF码延时.Items93"), resources.GetString("ComboBox首位DTMF码延时.Items94"), resources.GetString("ComboBox首位DTMF码延时.Items95"), resources.GetString("ComboBox首位DTMF码延时.Items96"), resources.GetString("ComboBox首位DTMF码延时.Items97"), resources.GetString("ComboBox首位DTMF码延时.Items98"), resources.GetString("ComboBox首位DTMF码延时.Items99"), resources.GetString("ComboBox首位DTMF码延时.Items100"), resources.GetString("ComboBox首位DTMF码延时.Items101"), resources.GetString("ComboBox首位DTMF码延时.Items102"), resources.GetString("ComboBox首位DTMF码延时.Items103"), resources.GetString("ComboBox首位DTMF码延时.Items104"), resources.GetString("ComboBox首位DTMF码延时.Items105"), resources.GetString("ComboBox首位DTMF码延时.Items106"), resources.GetString("ComboBox首位DTMF码延时.Items107"), resources.GetString("ComboBox首位DTMF码延时.Items108"), resources.GetString("ComboBox首位DTMF码延时.Items109"), resources.GetString("ComboBox首位DTMF码延时.Items110"), resources.GetString("ComboBox首位DTMF码延时.Items111"), resources.GetString("ComboBox首位DTMF码延时.Items112"), resources.GetString("ComboBox首位DTMF码延时.Items113"), resources.GetString("ComboBox首位DTMF码延时.Items114"), resources.GetString("ComboBox首位DTMF码延时.Items115"), resources.GetString("ComboBox首位DTMF码延时.Items116"), resources.GetString("ComboBox首位DTMF码延时.Items117"), resources.GetString("ComboBox首位DTMF码延时.Items118"), resources.GetString("ComboBox首位DTMF码延时.Items119"), resources.GetString("ComboBox首位DTMF码延时.Items120"), resources.GetString("ComboBox首位DTMF码延时.Items121"), resources.GetString("ComboBox首位DTMF码延时.Items122"), resources.GetString("ComboBox首位DTMF码延时.Items123"), resources.GetString("ComboBox首位DTMF码延时.Items124"), resources.GetString("ComboBox首位DTMF码延时.Items125"), resources.GetString("ComboBox首位DTMF码延时.Items126"), resources.GetString("ComboBox首位DTMF码延时.Items127"), resources.GetString("ComboBox首位DTMF码延时.Items128"), resources.GetString("ComboBox首位DTMF码延时.Items129"), resources.GetString("ComboBox首位DTMF码延时.Items130"), resources.GetString("ComboBox首位DTMF码延时.Items131"), resources.GetString("ComboBox首位DTMF码延时.Items132"), resources.GetString("ComboBox首位DTMF码延时.Items133"), resources.GetString("ComboBox首位DTMF码延时.Items134"), resources.GetString("ComboBox首位DTMF码延时.Items135"), resources.GetString("ComboBox首位DTMF码延时.Items136"), resources.GetString("ComboBox首位DTMF码延时.Items137"), resources.GetString("ComboBox首位DTMF码延时.Items138"), resources.GetString("ComboBox首位DTMF码延时.Items139"), resources.GetString("ComboBox首位DTMF码延时.Items140"), resources.GetString("ComboBox首位DTMF码延时.Items141"), resources.GetString("ComboBox首位DTMF码延时.Items142"), resources.GetString("ComboBox首位DTMF码延时.Items143"), resources.GetString("ComboBox首位DTMF码延时.Items144"), resources.GetString("ComboBox首位DTMF码延时.Items145"), resources.GetString("ComboBox首位DTMF码延时.Items146"), resources.GetString("ComboBox首位DTMF码延时.Items147"), resources.GetString("ComboBox首位DTMF码延时.Items148"), resources.GetString("ComboBox首位DTMF码延时.Items149"), resources.GetString("ComboBox首位DTMF码延时.Items150"), resources.GetString("ComboBox首位DTMF码延时.Items151"), resources.GetString("ComboBox首位DTMF码延时.Items152"), resources.GetString("ComboBox首位DTMF码延时.Items153"), resources.GetString("ComboBox首位DTMF码延时.Items154"), resources.GetString("ComboBox首位DTMF码延时.Items155"), resources.GetString("ComboBox首位DTMF码延时.Items156"), resources.GetString("ComboBox首位DTMF码延时.Items157"), resources.GetString("ComboBox首位DTMF码延时.Items158"), resources.GetString("ComboBox首位DTMF码延时.Items159"), resources.GetString("ComboBox首位DTMF码延时.Items160"), resources.GetString("ComboBox首位DTMF码延时.Items161"), resources.GetString("ComboBox首位DTMF码延时.Items162"), resources.GetString("ComboBox首位DTMF码延时.Items163"), resources.GetString("ComboBox首位DTMF码延时.Items164"), resources.GetString("ComboBox首位DTMF码延时.Items165"), resources.GetString("ComboBox首位DTMF码延时.Items166"), resources.GetString("ComboBox首位DTMF码延时.Items167"), resources.GetString("ComboBox首位DTMF码延时.Items168"), resources.GetString("ComboBox首位DTMF码延时.Items169"), resources.GetString("ComboBox首位DTMF码延时.Items170"), resources.GetString("ComboBox首位DTMF码延时.Items171"), resources.GetString("ComboBox首位DTMF码延时.Items172"), resources.GetString("ComboBox首位DTMF码延时.Items173"), resources.GetString("ComboBox首位DTMF码延时.Items174"), resources.GetString("ComboBox首位DTMF码延时.Items175"), resources.GetString("ComboBox首位DTMF码延时.Items176"), resources.GetString("ComboBox首位DTMF码延时.Items177"), resources.GetString("ComboBox首位DTMF码延时.Items178"), resources.GetString("ComboBox首位DTMF码延时.Items179"), resources.GetString("ComboBox首位DTMF码延时.Items180"), resources.GetString("ComboBox首位DTMF码延时.Items181"), resources.GetString("ComboBox首位DTMF码延时.Items182"), resources.GetString("ComboBox首位DTMF码延时.Items183"), resources.GetString("ComboBox首位DTMF码延时.Items184"), resources.GetString("ComboBox首位DTMF码延时.Items185"), resources.GetString("ComboBox首位DTMF码延时.Items186"), resources.GetString("ComboBox首位DTMF码延时.Items187"), resources.GetString("ComboBox首位DTMF码延时.Items188"), resources.GetString("ComboBox首位DTMF码延时.Items189"), resources.GetString("ComboBox首位DTMF码延时.Items190"), resources.GetString("ComboBox首位DTMF码延时.Items191"), resources.GetString("ComboBox首位DTMF码延时.Items192"), resources.GetString("ComboBox首位DTMF码延时.Items193"), resources.GetString("ComboBox首位DTMF码延时.Items194"), resources.GetString("ComboBox首位DTMF码延时.Items195"), resources.GetString("ComboBox首位DTMF码延时.Items196"), resources.GetString("ComboBox首位DTMF码延时.Items197"), resources.GetString("ComboBox首位DTMF码延时.Items198"), resources.GetString("ComboBox首位DTMF码延时.Items199"), resources.GetString("ComboBox首位DTMF码延时.Items200"), resources.GetString("ComboBox首位DTMF码延时.Items201"), resources.GetString("ComboBox首位DTMF码延时.Items202"), resources.GetString("ComboBox首位DTMF码延时.Items203"), resources.GetString("ComboBox首位DTMF码延时.Items204"), resources.GetString("ComboBox首位DTMF码延时.Items205"), resources.GetString("ComboBox首位DTMF码延时.Items206"), resources.GetString("ComboBox首位DTMF码延时.Items207"), resources.GetString("ComboBox首位DTMF码延时.Items208"), resources.GetString("ComboBox首位DTMF码延时.Items209"), resources.GetString("ComboBox首位DTMF码延时.Items210"), resources.GetString("ComboBox首位DTMF码延时.Items211"), resources.GetString("ComboBox首位DTMF码延时.Items212"), resources.GetString("ComboBox首位DTMF码延时.Items213"), resources.GetString("ComboBox首位DTMF码延时.Items214"), resources.GetString("ComboBox首位DTMF码延时.Items215"), resources.GetString("ComboBox首位DTMF码延时.Items216"), resources.GetString("ComboBox首位DTMF码延时.Items217"), resources.GetString("ComboBox首位DTMF码延时.Items218"), resources.GetString("ComboBox首位DTMF码延时.Items219"), resources.GetString("ComboBox首位DTMF码延时.Items220"), resources.GetString("ComboBox首位DTMF码延时.Items221"), resources.GetString("ComboBox首位DTMF码延时.Items222"), resources.GetString("ComboBox首位DTMF码延时.Items223"), resources.GetString("ComboBox首位DTMF码延时.Items224"), resources.GetString("ComboBox首位DTMF码延时.Items225"), resources.GetString("ComboBox首位DTMF码延时.Items226"), resources.GetString("ComboBox首位DTMF码延时.Items227"), resources.GetString("ComboBox首位DTMF码延时.Items228"), resources.GetString("ComboBox首位DTMF码延时.Items229"), resources.GetString("ComboBox首位DTMF码延时.Items230"), resources.GetString("ComboBox首位DTMF码延时.Items231"), resources.GetString("ComboBox首位DTMF码延时.Items232"), resources.GetString("ComboBox首位DTMF码延时.Items233"), resources.GetString("ComboBox首位DTMF码延时.Items234"), resources.GetString("ComboBox首位DTMF码延时.Items235"), resources.GetString("ComboBox首位DTMF码延时.Items236"), resources.GetString("ComboBox首位DTMF码延时.Items237"), resources.GetString("ComboBox首位DTMF码延时.Items238"), resources.GetString("ComboBox首位DTMF码延时.Items239"), resources.GetString("ComboBox首位DTMF码延时.Items240"), resources.GetString("ComboBox首位DTMF码延时.Items241"), resources.GetString("ComboBox首位DTMF码延时.Items242"), resources.GetString("ComboBox首位DTMF码延时.Items243"), resources.GetString("ComboBox首位DTMF码延时.Items244"), resources.GetString("ComboBox首位DTMF码延时.Items245"), resources.GetString("ComboBox首位DTMF码延时.Items246"), resources.GetString("ComboBox首位DTMF码延时.Items247"), resources.GetString("ComboBox首位DTMF码延时.Items248"), resources.GetString("ComboBox首位DTMF码延时.Items249"), resources.GetString("ComboBox首位DTMF码延时.Items250"), resources.GetString("ComboBox首位DTMF码延时.Items251"), resources.GetString("ComboBox首位DTMF码延时.Items252"), resources.GetString("ComboBox首位DTMF码延时.Items253"), resources.GetString("ComboBox首位DTMF码延时.Items254"), resources.GetString("ComboBox首位DTMF码延时.Items255")})
        Me.ComboBox首位DTMF码延时.Name = "ComboBox首位DTMF码延时"
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Font = Nothing
        Me.Label22.Name = "Label22"
        Me.ComboBox数码间隔时间.AccessibleDescription = Nothing
        Me.ComboBox数码间隔时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox数码间隔时间, "ComboBox数码间隔时间")
        Me.ComboBox数码间隔时间.BackgroundImage = Nothing
        Me.ComboBox数码间隔时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox数码间隔时间.Font = Nothing
        Me.ComboBox数码间隔时间.FormattingEnabled = True
        Me.ComboBox数码间隔时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码间隔时间.Items"), resources.GetString("ComboBox数码间隔时间.Items1"), resources.GetString("ComboBox数码间隔时间.Items2"), resources.GetString("ComboBox数码间隔时间.Items3"), resources.GetString("ComboBox数码间隔时间.Items4"), resources.GetString("ComboBox数码间隔时间.Items5"), resources.GetString("ComboBox数码间隔时间.Items6"), resources.GetString("ComboBox数码间隔时间.Items7"), resources.GetString("ComboBox数码间隔时间.Items8"), resources.GetString("ComboBox数码间隔时间.Items9"), resources.GetString("ComboBox数码间隔时间.Items10"), resources.GetString("ComboBox数码间隔时间.Items11"), resources.GetString("ComboBox数码间隔时间.Items12"), resources.GetString("ComboBox数码间隔时间.Items13"), resources.GetString("ComboBox数码间隔时间.Items14"), resources.GetString("ComboBox数码间隔时间.Items15"), resources.GetString("ComboBox数码间隔时间.Items16"), resources.GetString("ComboBox数码间隔时间.Items17"), resources.GetString("ComboBox数码间隔时间.Items18"), resources.GetString("ComboBox数码间隔时间.Items19"), resources.GetString("ComboBox数码间隔时间.Items20"), resources.GetString("ComboBox数码间隔时间.Items21"), resources.GetString("ComboBox数码间隔时间.Items22"), resources.GetString("ComboBox数码间隔时间.Items23"), resources.GetString("ComboBox数码间隔时间.Items24"), resources.GetString("ComboBox数码间隔时间.Items25"), resources.GetString("ComboBox数码间隔时间.Items26"), resources.GetString("ComboBox数码间隔时间.Items27"), resources.GetString("ComboBox数码间隔时间.Items28"), resources.GetString("ComboBox数码间隔时间.Items29"), resources.GetString("ComboBox数码间隔时间.Items30"), resources.GetString("ComboBox数码间隔时间.Items31"), resources.GetString("ComboBox数码间隔时间.Items32"), resources.GetString("ComboBox数码间隔时间.Items33"), resources.GetString("ComboBox数码间隔时间.Items34"), resources.GetString("ComboBox数码间隔时间.Items35"), resources.GetString("ComboBox数码间隔时间.Items36"), resources.GetString("ComboBox数码间隔时间.Items37"), resources.GetString("ComboBox数码间隔时间.Items38"), resources.GetString("ComboBox数码间隔时间.Items39"), resources.GetString("ComboBox数码间隔时间.Items40"), resources.GetString("ComboBox数码间隔时间.Items41"), resources.GetString("ComboBox数码间隔时间.Items42"), resources.GetString("ComboBox数码间隔时间.Items43"), resources.GetString("ComboBox数码间隔时间.Items44"), resources.GetString("ComboBox数码间隔时间.Items45"), resources.GetString("ComboBox数码间隔时间.Items46"), resources.GetString("ComboBox数码间隔时间.Items47"), resources.GetString("ComboBox数码间隔时间.Items48"), resources.GetString("ComboBox数码间隔时间.Items49"), resources.GetString("ComboBox数码间隔时间.Items50"), resources.GetString("ComboBox数码间隔时间.Items51"), resources.GetString("ComboBox数码间隔时间.Items52"), resources.GetString("ComboBox数码间隔时间.Items53"), resources.GetString("ComboBox数码间隔时间.Items54"), resources.GetString("ComboBox数码间隔时间.Items55"), resources.GetString("ComboBox数码间隔时间.Items56"), resources.GetString("ComboBox数码间隔时间.Items57"), resources.GetString("ComboBox数码间隔时间.Items58"), resources.GetString("ComboBox数码间隔时间.Items59"), resources.GetString("ComboBox数码间隔时间.Items60"), resources.GetString("ComboBox数码间隔时间.Items61"), resources.GetString("ComboBox数码间隔时间.Items62"), resources.GetString("ComboBox数码间隔时间.Items63"), resources.GetString("ComboBox数码间隔时间.Items64"), resources.GetString("ComboBox数码间隔时间.Items65"), resources.GetString("ComboBox数码间隔时间.Items66"), resources.GetString("ComboBox数码间隔时间.Items67"), resources.GetString("ComboBox数码间隔时间.Items68"), resources.GetString("ComboBox数码间隔时间.Items69"), resources.GetString("ComboBox数码间隔时间.Items70"), resources.GetString("ComboBox数码间隔时间.Items71"), resources.GetString("ComboBox数码间隔时间.Items72"), resources.GetString("ComboBox数码间隔时间.Items73"), resources.GetString("ComboBox数码间隔时间.Items74"), resources.GetString("ComboBox数码间隔时间.Items75"), resources.GetString("ComboBox数码间隔时间.Items76"), resources.GetString("ComboBox数码间隔时间.Items77"), resources.GetString("ComboBox数码间隔时间.Items78"), resources.GetString("ComboBox数码间隔时间.Items79"), resources.GetString("ComboBox数码间隔时间.Items80"), resources.GetString("ComboBox数码间隔时间.Items81"), resources.GetString("ComboBox数码间隔时间.Items82"), resources.GetString("ComboBox数码间隔时间.Items83"), resources.GetString("ComboBox数码间隔时间.Items84"), resources.GetString("ComboBox数码间隔时间.Items85"), resources.GetString("ComboBox数码间隔时间.Items86"), resources.GetString("ComboBox数码间隔时间.Items87"), resources.GetString("ComboBox数码间隔时间.Items88"), resources.GetString("ComboBox数码间隔时间.Items89"), resources.GetString("ComboBox数码间隔时间.Items90"), resources.GetString("ComboBox数码间隔时间.Items91"), resources.GetString("ComboBox数码间隔时间.Items92"), resources.GetString("ComboBox数码间隔时间.Items93"), resources.GetString("ComboBox数码间隔时间.Items94"), resources.GetString("ComboBox数码间隔时间.Items95"), resources.GetString("ComboBox数码间隔时间.Items96"), resources.GetString("ComboBox数码间隔时间.Items97"), resources.GetString("ComboBox数码间隔时间.Items98"), resources.GetString("ComboBox数码间隔时间.Items99"), resources.GetString("ComboBox数码间隔时间.Items100"), resources.GetString("ComboBox数码间隔时间.Items101"), resources.GetString("ComboBox数码间隔时间.Items102"), resources.GetString("ComboBox数码间隔时间.Items103"), resources.GetString("ComboBox数码间隔时间.Items104"), resources.GetString("ComboBox数码间隔时间.Items105"), resources.GetString("ComboBox数码间隔时间.Items106"), resources.GetString("ComboBox数码间隔时间.Items107"), resources.GetString("ComboBox数码间隔时间.Items108"), resources.GetString("ComboBox数码间隔时间.Items109"), resources.GetString("ComboBox数码间隔时间.Items110"), resources.GetString("ComboBox数码间隔时间.Items111"), resources.GetString("ComboBox数码间隔时间.Items112"), resources.GetString("ComboBox数码间隔时间.Items113"), resources.GetString("ComboBox数码间隔时间.Items114"), resources.GetString("ComboBox数码间隔时间.Items115"), resources.GetString("ComboBox数码间隔时间.Items116"), resources.GetString("ComboBox数码间隔时间.Items117"), resources.GetString("ComboBox数码间隔时间.Items118"), resources.GetString("ComboBox数码间隔时间.Items119"), resources.GetString("ComboBox数码间隔时间.Items120"), resources.GetString("ComboBox数码间隔时间.Items121"), resources.GetString("ComboBox数码间隔时间.Items122"), resources.GetString("ComboBox数码间隔时间.Items123"), resources.GetString("ComboBox数码间隔时间.Items124"), resources.GetString("ComboBox数码间隔时间.Items125"), resources.GetString("ComboBox数码间隔时间.Items126"), resources.GetString("ComboBox数码间隔时间.Items127"), resources.GetString("ComboBox数码间隔时间.Items128"), resources.GetString("ComboBox数码间隔时间.Items129"), resources.GetString("ComboBox数码间隔时间.Items130"), resources.GetString("ComboBox数码间隔时间.Items131"), resources.GetString("ComboBox数码间隔时间.Items132"), resources.GetString("ComboBox数码间隔时间.Items133"), resources.GetString("ComboBox数码间隔时间.Items134"), resources.GetString("ComboBox数码间隔时间.Items135"), resources.GetString("ComboBox数码间隔时间.Items136"), resources.GetString("ComboBox数码间隔时间.Items137"), resources.GetString("ComboBox数码间隔时间.Items138"), resources.GetString("ComboBox数码间隔时间.Items139"), resources.GetString("ComboBox数码间隔时间.Items140"), resources.GetString("ComboBox数码间隔时间.Items141"), resources.GetString("ComboBox数码间隔时间.Items142"), resources.GetString("ComboBox数码间隔时间.Items143"), resources.GetString("ComboBox数码间隔时间.Items144"), resources.GetString("ComboBox数码间隔时间.Items145"), resources.GetString("ComboBox数码间隔时间.Items146"), resources.GetString("ComboBox数码间隔时间.Items147"), resources.GetString("ComboBox数码间隔时间.Items148"), resources.GetString("ComboBox数码间隔时间.Items149"), resources.GetString("ComboBox数码间隔时间.Items150"), resources.GetString("ComboBox数码间隔时间.Items151"), resources.GetString("ComboBox数码间隔时间.Items152"), resources.GetString("ComboBox数码间隔时间.Items153"), resources.GetString("ComboBox数码间隔时间.Items154"), resources.GetString("ComboBox数码间隔时间.Items155"), resources.GetString("ComboBox数码间隔时间.Items156"), resources.GetString("ComboBox数码间隔时间.Items157"), resources.GetString("ComboBox数码间隔时间.Items158"), resources.GetString("ComboBox数码间隔时间.Items159"), resources.GetString("ComboBox数码间隔时间.Items160"), resources.GetString("ComboBox数码间隔时间.Items161"), resources.GetString("ComboBox数码间隔时间.Items162"), resources.GetString("ComboBox数码间隔时间.Items163"), resources.GetString("ComboBox数码间隔时间.Items164"), resources.GetString("ComboBox数码间隔时间.Items165"), resources.GetString("ComboBox数码间隔时间.Items166"), resources.GetString("ComboBox数码间隔时间.Items167"), resources.GetString("ComboBox数码间隔时间.Items168"), resources.GetString("ComboBox数码间隔时间.Items169"), resources.GetString("ComboBox数码间隔时间.Items170"), resources.GetString("ComboBox数码间隔时间.Items171"), resources.GetString("ComboBox数码间隔时间.Items172"), resources.GetString("ComboBox数码间隔时间.Items173"), resources.GetString("ComboBox数码间隔时间.Items174"), resources.GetString("ComboBox数码间隔时间.Items175"), resources.GetString("ComboBox数码间隔时间.Items176"), resources.GetString("ComboBox数码间隔时间.Items177"), resources.GetString("ComboBox数码间隔时间.Items178"), resources.GetString("ComboBox数码间隔时间.Items179"), resources.GetString("ComboBox数码间隔时间.Items180"), resources.GetString("ComboBox数码间隔时间.Items181"), resources.GetString("ComboBox数码间隔时间.Items182"), resources.GetString("ComboBox数码间隔时间.Items183"), resources.GetString("ComboBox数码间隔时间.Items184"), resources.GetString("ComboBox数码间隔时间.Items185"), resources.GetString("ComboBox数码间隔时间.Items186"), resources.GetString("ComboBox数码间隔时间.Items187"), resources.GetString("ComboBox数码间隔时间.Items188"), resources.GetString("ComboBox数码间隔时间.Items189"), resources.GetString("ComboBox数码间隔时间.Items190"), resources.GetString("ComboBox数码间隔时间.Items191"), resources.GetString("ComboBox数码间隔时间.Items192"), resources.GetString("ComboBox数码间隔时间.Items193"), resources.GetString("ComboBox数码间隔时间.Items194"), resources.GetString("ComboBox数码间隔时间.Items195"), resources.GetString("ComboBox数码间隔时间.Items196"), resources.GetString("ComboBox数码间隔时间.Items197"), resources.GetString("ComboBox数码间隔时间.Items198"), resources.GetString("ComboBox数码间隔时间.Items199"), resources.GetString("ComboBox数码间隔时间.Items200"), resources.GetString("ComboBox数码间隔时间.Items201"), resources.GetString("ComboBox数码间隔时间.Items202"), resources.GetString("ComboBox数码间隔时间.Items203"), resources.GetString("ComboBox数码间隔时间.Items204"), resources.GetString("ComboBox数码间隔时间.Items205"), resources.GetString("ComboBox数码间隔时间.Items206"), resources.GetString("ComboBox数码间隔时间.Items207"), resources.GetString("ComboBox数码间隔时间.Items208"), resources.GetString("ComboBox数码间隔时间.Items209"), resources.GetString("ComboBox数码间隔时间.Items210"), resources.GetString("ComboBox数码间隔时间.Items211"), resources.GetString("ComboBox数码间隔时间.Items212"), resources.GetString("ComboBox数码间隔时间.Items213"), resources.GetString("ComboBox数码间隔时间.Items214"), resources.GetString("ComboBox数码间隔时间.Items215"), resources.GetString("ComboBox数码间隔时间.Items216"), resources.GetString("ComboBox数码间隔时间.Items217"), resources.GetString("ComboBox数码间隔时间.Items218"), resources.GetString("ComboBox数码间隔时间.Items219"), resources.GetString("ComboBox数码间隔时间.Items220"), resources.GetString("ComboBox数码间隔时间.Items221"), resources.GetString("ComboBox数码间隔时间.Items222"), resources.GetString("ComboBox数码间隔时间.Items223"), resources.GetString("ComboBox数码间隔时间.Items224"), resources.GetString("ComboBox数码间隔时间.Items225"), resources.GetString("ComboBox数码间隔时间.Items226"), resources.GetString("ComboBox数码间隔时间.Items227"), resources.GetString("ComboBox数码间隔时间.Items228"), resources.GetString("ComboBox数码间隔时间.Items229"), resources.GetString("ComboBox数码间隔时间.Items230"), resources.GetString("ComboBox数码间隔时间.Items231"), resources.GetString("ComboBox数码间隔时间.Items232"), resources.GetString("ComboBox数码间隔时间.Items233"), resources.GetString("ComboBox数码间隔时间.Items234"), resources.GetString("ComboBox数码间隔时间.Items235"), resources.GetString("ComboBox数码间隔时间.Items236"), resources.GetString("ComboBox数码间隔时间.Items237"), resources.GetString("ComboBox数码间隔时间.Items238"), resources.GetString("ComboBox数码间隔时间.Items239"), resources.GetString("ComboBox数码间隔时间.Items240"), resources.GetString("ComboBox数码间隔时间.Items241"), resources.GetString("ComboBox数码间隔时间.Items242"), resources.GetString("ComboBox数码间隔时间.Items243"), resources.GetString("ComboBox数码间隔时间.Items244"), resources.GetString("ComboBox数码间隔时间.Items245"), resources.GetString("ComboBox数码间隔时间.Items246"), resources.GetString("ComboBox数码间隔时间.Items247"), resources.GetString("ComboBox数码间隔时间.Items248"), resources.GetString("ComboBox数码间隔时间.Items249"), resources.GetString("ComboBox数码间隔时间.Items250"), resources.GetString("ComboBox数码间隔时间.Items251"), resources.GetString("ComboBox数码间隔时间.Items252"), resources.GetString("ComboBox数码间隔时间.Items253"), resources.GetString("ComboBox数码间隔时间.Items254"), resources.GetString("ComboBox数码间隔时间.Items255")})
        Me.ComboBox数码间隔时间.Name = "ComboBox数码间隔时间"
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Font = Nothing
        Me.Label23.Name = "Label23"
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.Button读密码)
        Me.TabPage2.Controls.Add(Me.Button密码修改)
        Me.TabPage2.Controls.Add(Me.TextBox确认新密码)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Controls.Add(Me.TextBox显示写频密码)
        Me.TabPage2.Controls.Add(Me.TextBox写频密码)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.Button读密码.AccessibleDescription = Nothing
        Me.Button读密码.AccessibleName = Nothing
        resources.ApplyResources(Me.Button读密码, "Button读密码")
        Me.Button读密码.BackgroundImage = Nothing
        Me.Button读密码.Font = Nothing
        Me.Button读密码.Name = "Button读密码"
        Me.Button读密码.UseVisualStyleBackColor = True
        Me.Button密码修改.AccessibleDescription = Nothing
        Me.Button密码修改.AccessibleName = Nothing
        resources.ApplyResources(Me.Button密码修改, "Button密码修改")
        Me.Button密码修改.BackgroundImage = Nothing
        Me.Button密码修改.Font = Nothing
        Me.Button密码修改.Name = "Button密码修改"
        Me.Button密码修改.UseVisualStyleBackColor = True
        Me.TextBox确认新密码.AccessibleDescription = Nothing
        Me.TextBox确认新密码.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox确认新密码, "TextBox确认新密码")
        Me.TextBox确认新密码.BackgroundImage = Nothing
        Me.TextBox确认新密码.Font = Nothing
        Me.TextBox确认新密码.Name = "TextBox确认新密码"
        Me.Label66.AccessibleDescription = Nothing
        Me.Label66.AccessibleName = Nothing
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Font = Nothing
        Me.Label66.Name = "Label66"
        Me.TextBox显示写频密码.AccessibleDescription = Nothing
        Me.TextBox显示写频密码.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox显示写频密码, "TextBox显示写频密码")
        Me.TextBox显示写频密码.BackgroundImage = Nothing
        Me.TextBox显示写频密码.Font = Nothing
        Me.TextBox显示写频密码.Name = "TextBox显示写频密码"
        Me.TextBox写频密码.AccessibleDescription = Nothing
        Me.TextBox写频密码.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox写频密码, "TextBox写频密码")
        Me.TextBox写频密码.BackgroundImage = Nothing
        Me.TextBox写频密码.Font = Nothing
        Me.TextBox写频密码.Name = "TextBox写频密码"
        Me.Label65.AccessibleDescription = Nothing
        Me.Label65.AccessibleName = Nothing
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Font = Nothing
        Me.Label65.Name = "Label65"
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.ComboBoxDTMF)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.ComboBox倒频)
        Me.GroupBox4.Controls.Add(Me.ComboBox差频方向)
        Me.GroupBox4.Controls.Add(Me.Label差频方向)
        Me.GroupBox4.Controls.Add(Me.Label差频值)
        Me.GroupBox4.Controls.Add(Me.TextBox差频值)
        Me.GroupBox4.Controls.Add(Me.ComboBox扫描添加)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.ComboBox繁忙禁发)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ComboBox发射功率)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ComboBox宽窄带)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频编码)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频解码)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.TextBox接收频率)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBox发射频率)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Font = Nothing
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        Me.ComboBoxDTMF.AccessibleDescription = Nothing
        Me.ComboBoxDTMF.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxDTMF, "ComboBoxDTMF")
        Me.ComboBoxDTMF.BackgroundImage = Nothing
        Me.ComboBoxDTMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF.Font = Nothing
        Me.ComboBoxDTMF.FormattingEnabled = True
        Me.ComboBoxDTMF.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF.Items"), resources.GetString("ComboBoxDTMF.Items1")})
        Me.ComboBoxDTMF.Name = "ComboBoxDTMF"
        Me.Label45.AccessibleDescription = Nothing
        Me.Label45.AccessibleName = Nothing
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Font = Nothing
        Me.Label45.Name = "Label45"
        Me.Label46.AccessibleDescription = Nothing
        Me.Label46.AccessibleName = Nothing
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Font = Nothing
        Me.Label46.Name = "Label46"
        Me.ComboBox倒频.AccessibleDescription = Nothing
        Me.ComboBox倒频.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox倒频, "ComboBox倒频")
        Me.ComboBox倒频.BackgroundImage = Nothing
        Me.ComboBox倒频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox倒频.Font = Nothing
        Me.ComboBox倒频.FormattingEnabled = True
        Me.ComboBox倒频.Items.AddRange(New Object() {resources.GetString("ComboBox倒频.Items"), resources.GetString("ComboBox倒频.Items1")})
        Me.ComboBox倒频.Name = "ComboBox倒频"
        Me.ComboBox差频方向.AccessibleDescription = Nothing
        Me.ComboBox差频方向.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox差频方向, "ComboBox差频方向")
        Me.ComboBox差频方向.BackgroundImage = Nothing
        Me.ComboBox差频方向.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox差频方向.Font = Nothing
        Me.ComboBox差频方向.FormattingEnabled = True
        Me.ComboBox差频方向.Items.AddRange(New Object() {resources.GetString("ComboBox差频方向.Items"), resources.GetString("ComboBox差频方向.Items1"), resources.GetString("ComboBox差频方向.Items2")})
        Me.ComboBox差频方向.Name = "ComboBox差频方向"
        Me.Label差频方向.AccessibleDescription = Nothing
        Me.Label差频方向.AccessibleName = Nothing
        resources.ApplyResources(Me.Label差频方向, "Label差频方向")
        Me.Label差频方向.Font = Nothing
        Me.Label差频方向.Name = "Label差频方向"
        Me.Label差频值.AccessibleDescription = Nothing
        Me.Label差频值.AccessibleName = Nothing
        resources.ApplyResources(Me.Label差频值, "Label差频值")
        Me.Label差频值.Font = Nothing
        Me.Label差频值.Name = "Label差频值"
        Me.TextBox差频值.AccessibleDescription = Nothing
        Me.TextBox差频值.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox差频值, "TextBox差频值")
        Me.TextBox差频值.BackgroundImage = Nothing
        Me.TextBox差频值.Font = Nothing
        Me.TextBox差频值.Name = "TextBox差频值"
        Me.ComboBox扫描添加.AccessibleDescription = Nothing
        Me.ComboBox扫描添加.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox扫描添加, "ComboBox扫描添加")
        Me.ComboBox扫描添加.BackgroundImage = Nothing
        Me.ComboBox扫描添加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描添加.Font = Nothing
        Me.ComboBox扫描添加.FormattingEnabled = True
        Me.ComboBox扫描添加.Items.AddRange(New Object() {resources.GetString("ComboBox扫描添加.Items"), resources.GetString("ComboBox扫描添加.Items1")})
        Me.ComboBox扫描添加.Name = "ComboBox扫描添加"
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Font = Nothing
        Me.Label18.Name = "Label18"
        Me.ComboBox繁忙禁发.AccessibleDescription = Nothing
        Me.ComboBox繁忙禁发.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox繁忙禁发, "ComboBox繁忙禁发")
        Me.ComboBox繁忙禁发.BackgroundImage = Nothing
        Me.ComboBox繁忙禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox繁忙禁发.Font = Nothing
        Me.ComboBox繁忙禁发.FormattingEnabled = True
        Me.ComboBox繁忙禁发.Items.AddRange(New Object() {resources.GetString("ComboBox繁忙禁发.Items"), resources.GetString("ComboBox繁忙禁发.Items1"), resources.GetString("ComboBox繁忙禁发.Items2")})
        Me.ComboBox繁忙禁发.Name = "ComboBox繁忙禁发"
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Font = Nothing
        Me.Label19.Name = "Label19"
        Me.ComboBox发射功率.AccessibleDescription = Nothing
        Me.ComboBox发射功率.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox发射功率, "ComboBox发射功率")
        Me.ComboBox发射功率.BackgroundImage = Nothing
        Me.ComboBox发射功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射功率.Font = Nothing
        Me.ComboBox发射功率.FormattingEnabled = True
        Me.ComboBox发射功率.Items.AddRange(New Object() {resources.GetString("ComboBox发射功率.Items"), resources.GetString("ComboBox发射功率.Items1")})
        Me.ComboBox发射功率.Name = "ComboBox发射功率"
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Font = Nothing
        Me.Label16.Name = "Label16"
        Me.ComboBox宽窄带.AccessibleDescription = Nothing
        Me.ComboBox宽窄带.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox宽窄带, "ComboBox宽窄带")
        Me.ComboBox宽窄带.BackgroundImage = Nothing
        Me.ComboBox宽窄带.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox宽窄带.Font = Nothing
        Me.ComboBox宽窄带.FormattingEnabled = True
        Me.ComboBox宽窄带.Items.AddRange(New Object() {resources.GetString("ComboBox宽窄带.Items"), resources.GetString("ComboBox宽窄带.Items1")})
        Me.ComboBox宽窄带.Name = "ComboBox宽窄带"
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        Me.ComboBox亚音频编码.AccessibleDescription = Nothing
        Me.ComboBox亚音频编码.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox亚音频编码, "ComboBox亚音频编码")
        Me.ComboBox亚音频编码.BackgroundImage = Nothing
        Me.ComboBox亚音频编码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音频编码.Font = Nothing
        Me.ComboBox亚音频编码.FormattingEnabled = True
        Me.ComboBox亚音频编码.Items.AddRange(New Object() {resources.GetString("ComboBox亚音频编码.Items"), resources.GetString("ComboBox亚音频编码.Items1"), resources.GetString("ComboBox亚音频编码.Items2"), resources.GetString("ComboBox亚音频编码.Items3"), resources.GetString("ComboBox亚音频编码.Items4"), resources.GetString("ComboBox亚音频编码.Items5"), resources.GetString("ComboBox亚音频编码.Items6"), resources.GetString("ComboBox亚音频编码.Items7"), resources.GetString("ComboBox亚音频编码.Items8"), resources.GetString("ComboBox亚音频编码.Items9"), resources.GetString("ComboBox亚音频编码.Items10"), resources.GetString("ComboBox亚音频编码.Items11"), resources.GetString("ComboBox亚音频编码.Items12"), resources.GetString("ComboBox亚音频编码.Items13"), resources.GetString("ComboBox亚音频编码.Items14"), resources.GetString("ComboBox亚音频编码.Items15"), resources.GetString("ComboBox亚音频编码.Items16"), resources.GetString("ComboBox亚音频编码.Items17"), resources.GetString("ComboBox亚音频编码.Items18"), resources.GetString("ComboBox亚音频编码.Items19"), resources.GetString("ComboBox亚音频编码.Items20"), resources.GetString("ComboBox亚音频编码.Items21"), resources.GetString("ComboBox亚音频编码.Items22"), resources.GetString("ComboBox亚音频编码.Items23"), resources.GetString("ComboBox亚音频编码.Items24"), resources.GetString("ComboBox亚音频编码.Items25"), resources.GetString("ComboBox亚音频编码.Items26"), resources.GetString("ComboBox亚音频编码.Items27"), resources.GetString("ComboBox亚音频编码.Items28"), resources.GetString("ComboBox亚音频编码.Items29"), resources.GetString("ComboBox亚音频编码.Items30"), resources.GetString("ComboBox亚音频编码.Items31"), resources.GetString("ComboBox亚音频编码.Items32"), resources.GetString("ComboBox亚音频编码.Items33"), resources.GetString("ComboBox亚音频编码.Items34"), resources.GetString("ComboBox亚音频编码.Items35"), resources.GetString("ComboBox亚音频编码.Items36"), resources.GetString("ComboBox亚音频编码.Items37"), resources.GetString("ComboBox亚音频编码.Items38"), resources.GetString("ComboBox亚音频编码.Items39"), resources.GetString("ComboBox亚音频编码.Items40"), resources.GetString("ComboBox亚音频编码.Items41"), resources.GetString("ComboBox亚音频编码.Items42"), resources.GetString("ComboBox亚音频编码.Items43"), resources.GetString("ComboBox亚音频编码.Items44"), resources.GetString("ComboBox亚音频编码.Items45"), resources.GetString("ComboBox亚音频编码.Items46"), resources.GetString("ComboBox亚音频编码.Items47"), resources.GetString("ComboBox亚音频编码.Items48"), resources.GetString("ComboBox亚音频编码.Items49"), resources.GetString("ComboBox亚音频编码.Items50"), resources.GetString("ComboBox亚音频编码.Items51"), resources.GetString("ComboBox亚音频编码.Items52"), resources.GetString("ComboBox亚音频编码.Items53"), resources.GetString("ComboBox亚音频编码.Items54"), resources.GetString("ComboBox亚音频编码.Items55"), resources.GetString("ComboBox亚音频编码.Items56"), resources.GetString("ComboBox亚音频编码.Items57"), resources.GetString("ComboBox亚音频编码.Items58"), resources.GetString("ComboBox亚音频编码.Items59"), resources.GetString("ComboBox亚音频编码.Items60"), resources.GetString("ComboBox亚音频编码.Items61"), resources.GetString("ComboBox亚音频编码.Items62"), resources.GetString("ComboBox亚音频编码.Items63"), resources.GetString("ComboBox亚音频编码.Items64"), resources.GetString("ComboBox亚音频编码.Items65"), resources.GetString("ComboBox亚音频编码.Items66"), resources.GetString("ComboBox亚音频编码.Items67"), resources.GetString("ComboBox亚音频编码.Items68"), resources.GetString("ComboBox亚音频编码.Items69"), resources.GetString("ComboBox亚音频编码.Items70"), resources.GetString("ComboBox亚音频编码.Items71"), resources.GetString("ComboBox亚音频编码.Items72"), resources.GetString("ComboBox亚音频编码.Items73"), resources.GetString("ComboBox亚音频编码.Items74"), resources.GetString("ComboBox亚音频编码.Items75"), resources.GetString("ComboBox亚音频编码.Items76"), resources.GetString("ComboBox亚音频编码.Items77"), resources.GetString("ComboBox亚音频编码.Items78"), resources.GetString("ComboBox亚音频编码.Items79"), resources.GetString("ComboBox亚音频编码.Items80"), resources.GetString("ComboBox亚音频编码.Items81"), resources.GetString("ComboBox亚音频编码.Items82"), resources.GetString("ComboBox亚音频编码.Items83"), resources.GetString("ComboBox亚音频编码.Items84"), resources.GetString("ComboBox亚音频编码.Items85"), resources.GetString("ComboBox亚音频编码.Items86"), resources.GetString("ComboBox亚音频编码.Items87"), resources.GetString("ComboBox亚音频编码.Items88"), resources.GetString("ComboBox亚音频编码.Items89"), resources.GetString("ComboBox亚音频编码.Items90"), resources.GetString("ComboBox亚音频编码.Items91"), resources.GetString("ComboBox亚音频编码.Items92"), resources.GetString("ComboBox亚音频编码.Items93"), resources.GetString("ComboBox亚音频编码.Items94"), resources.GetString("ComboBox亚音频编码.Items95"), resources.GetString("ComboBox亚音频编码.Items96"), resources.GetString("ComboBox亚音频编码.Items97"), resources.GetString("ComboBox亚音频编码.Items98"), resources.GetString("ComboBox亚音频编码.Items99"), resources.GetString("ComboBox亚音频编码.Items100"), resources.GetString("ComboBox亚音频编码.Items101"), resources.GetString("ComboBox亚音频编码.Items102"), resources.GetString("ComboBox亚音频编码.Items103"), resources.GetString("ComboBox亚音频编码.Items104"), resources.GetString("ComboBox亚音频编码.Items105"), resources.GetString("ComboBox亚音频编码.Items106"), resources.GetString("ComboBox亚音频编码.Items107"), resources.GetString("ComboBox亚音频编码.Items108"), resources.GetString("ComboBox亚音频编码.Items109"), resources.GetString("ComboBox亚音频编码.Items110"), resources.GetString("ComboBox亚音频编码.Items111"), resources.GetString("ComboBox亚音频编码.Items112"), resources.GetString("ComboBox亚音频编码.Items113"), resources.GetString("ComboBox亚音频编码.Items114"), resources.GetString("ComboBox亚音频编码.Items115"), resources.GetString("ComboBox亚音频编码.Items116"), resources.GetString("ComboBox亚音频编码.Items117"), resources.GetString("ComboBox亚音频编码.Items118"), resources.GetString("ComboBox亚音频编码.Items119"), resources.GetString("ComboBox亚音频编码.Items120"), resources.GetString("ComboBox亚音频编码.Items121"), resources.GetString("ComboBox亚音频编码.Items122"), resources.GetString("ComboBox亚音频编码.Items123"), resources.GetString("ComboBox亚音频编码.Items124"), resources.GetString("ComboBox亚音频编码.Items125"), resources.GetString("ComboBox亚音频编码.Items126"), resources.GetString("ComboBox亚音频编码.Items127"), resources.GetString("ComboBox亚音频编码.Items128"), resources.GetString("ComboBox亚音频编码.Items129"), resources.GetString("ComboBox亚音频编码.Items130"), resources.GetString("ComboBox亚音频编码.Items131"), resources.GetString("ComboBox亚音频编码.Items132"), resources.GetString("ComboBox亚音频编码.Items133"), resources.GetString("ComboBox亚音频编码.Items134"), resources.GetString("ComboBox亚音频编码.Items135"), resources.GetString("ComboBox亚音频编码.Items136"), resources.GetString("ComboBox亚音频编码.Items137"), resources.GetString("ComboBox亚音频编码.Items138"), resources.GetString("ComboBox亚音频编码.Items139"), resources.GetString("ComboBox亚音频编码.Items140"), resources.GetString("ComboBox亚音频编码.Items141"), resources.GetString("ComboBox亚音频编码.Items142"), resources.GetString("ComboBox亚音频编码.Items143"), resources.GetString("ComboBox亚音频编码.Items144"), resources.GetString("ComboBox亚音频编码.Items145"), resources.GetString("ComboBox亚音频编码.Items146"), resources.GetString("ComboBox亚音频编码.Items147"), resources.GetString("ComboBox亚音频编码.Items148"), resources.GetString("ComboBox亚音频编码.Items149"), resources.GetString("ComboBox亚音频编码.Items150"), resources.GetString("ComboBox亚音频编码.Items151"), resources.GetString("ComboBox亚音频编码.Items152"), resources.GetString("ComboBox亚音频编码.Items153"), resources.GetString("ComboBox亚音频编码.Items154"), resources.GetString("ComboBox亚音频编码.Items155"), resources.GetString("ComboBox亚音频编码.Items156"), resources.GetString("ComboBox亚音频编码.Items157"), resources.GetString("ComboBox亚音频编码.Items158"), resources.GetString("ComboBox亚音频编码.Items159"), resources.GetString("ComboBox亚音频编码.Items160"), resources.GetString("ComboBox亚音频编码.Items161"), resources.GetString("ComboBox亚音频编码.Items162"), resources.GetString("ComboBox亚音频编码.Items163"), resources.GetString("ComboBox亚音频编码.Items164"), resources.GetString("ComboBox亚音频编码.Items165"), resources.GetString("ComboBox亚音频编码.Items166"), resources.GetString("ComboBox亚音频编码.Items167"), resources.GetString("ComboBox亚音频编码.Items168"), resources.GetString("ComboBox亚音频编码.Items169"), resources.GetString("ComboBox亚音频编码.Items170"), resources.GetString("ComboBox亚音频编码.Items171"), resources.GetString("ComboBox亚音频编码.Items172"), resources.GetString("ComboBox亚音频编码.Items173"), resources.GetString("ComboBox亚音频编码.Items174"), resources.GetString("ComboBox亚音频编码.Items175"), resources.GetString("ComboBox亚音频编码.Items176"), resources.GetString("ComboBox亚音频编码.Items177"), resources.GetString("ComboBox亚音频编码.Items178"), resources.GetString("ComboBox亚音频编码.Items179"), resources.GetString("ComboBox亚音频编码.Items180"), resources.GetString("ComboBox亚音频编码.Items181"), resources.GetString("ComboBox亚音频编码.Items182"), resources.GetString("ComboBox亚音频编码.Items183"), resources.GetString("ComboBox亚音频编码.Items184"), resources.GetString("ComboBox亚音频编码.Items185"), resources.GetString("ComboBox亚音频编码.Items186"), resources.GetString("ComboBox亚音频编码.Items187"), resources.GetString("ComboBox亚音频编码.Items188"), resources.GetString("ComboBox亚音频编码.Items189"), resources.GetString("ComboBox亚音频编码.Items190"), resources.GetString("ComboBox亚音频编码.Items191"), resources.GetString("ComboBox亚音频编码.Items192"), resources.GetString("ComboBox亚音频编码.Items193"), resources.GetString("ComboBox亚音频编码.Items194"), resources.GetString("ComboBox亚音频编码.Items195"), resources.GetString("ComboBox亚音频编码.Items196"), resources.GetString("ComboBox亚音频编码.Items197"), resources.GetString("ComboBox亚音频编码.Items198"), resources.GetString("ComboBox亚音频编码.Items199"), resources.GetString("ComboBox亚音频编码.Items200"), resources.GetString("ComboBox亚音频编码.Items201"), resources.GetString("ComboBox亚音频编码.Items202"), resources.GetString("ComboBox亚音频编码.Items203"), resources.GetString("ComboBox亚音频编码.Items204"), resources.GetString("ComboBox亚音频编码.Items205"), resources.GetString("ComboBox亚音频编码.Items206"), resources.GetString("ComboBox亚音频编码.Items207"), resources.GetString("ComboBox亚音频编码.Items208"), resources.GetString("ComboBox亚音频编码.Items209"), resources.GetString("ComboBox亚音频编码.Items210"), resources.GetString("ComboBox亚音频编码.Items211"), resources.GetString("ComboBox亚音频编码.Items212"), resources.GetString("ComboBox亚音频编码.Items213"), resources.GetString("ComboBox亚音频编码.Items214"), resources.GetString("ComboBox亚音频编码.Items215"), resources.GetString("ComboBox亚音频编码.Items216"), resources.GetString("ComboBox亚音频编码.Items217"), resources.GetString("ComboBox亚音频编码.Items218"), resources.GetString("ComboBox亚音频编码.Items219"), resources.GetString("ComboBox亚音频编码.Items220"), resources.GetString("ComboBox亚音频编码.Items221"), resources.GetString("ComboBox亚音频编码.Items222"), resources.GetString("ComboBox亚音频编码.Items223"), resources.GetString("ComboBox亚音频编码.Items224"), resources.GetString("ComboBox亚音频编码.Items225"), resources.GetString("ComboBox亚音频编码.Items226"), resources.GetString("ComboBox亚音频编码.Items227"), resources.GetString("ComboBox亚音频编码.Items228"), resources.GetString("ComboBox亚音频编码.Items229"), resources.GetString("ComboBox亚音频编码.Items230"), resources.GetString("ComboBox亚音频编码.Items231"), resources.GetString("ComboBox亚音频编码.Items232"), resources.GetString("ComboBox亚音频编码.Items233"), resources.GetString("ComboBox亚音频编码.Items234"), resources.GetString("ComboBox亚音频编码.Items235"), resources.GetString("ComboBox亚音频编码.Items236"), resources.GetString("ComboBox亚音频编码.Items237"), resources.GetString("ComboBox亚音频编码.Items238"), resources.GetString("ComboBox亚音频编码.Items239"), resources.GetString("ComboBox亚音频编码.Items240"), resources.GetString("ComboBox亚音频编码.Items241"), resources.GetString("ComboBox亚音频编码.Items242"), resources.GetString("ComboBox亚音频编码.Items243"), resources.GetString("ComboBox亚音频编码.Items244"), resources.GetString("ComboBox亚音频编码.Items245"), resources.GetString("ComboBox亚音频编码.Items246"), resources.GetString("ComboBox亚音频编码.Items247"), resources.GetString("ComboBox亚音频编码.Items248"), resources.GetString("ComboBox亚音频编码.Items249"), resources.GetString("ComboBox亚音频编码.Items250"), resources.GetString("ComboBox亚音频编码.Items251"), resources.GetString("ComboBox亚音频编码.Items252"), resources.GetString("ComboBox亚音频编码.Items253"), resources.GetString("ComboBox亚音频编码.Items254"), resources.GetString("ComboBox亚音频编码.Items255"), resources.GetString("ComboBox亚音频编码.Items256"), resources.GetString("ComboBox亚音频编码.Items257"), resources.GetString("ComboBox亚音频编码.Items258"), resources.GetString("ComboBox亚音频编码.Items259"), resources.GetString("ComboBox亚音频编码.Items260"), resources.GetString("ComboBox亚音频编码.Items261"), resources.GetString("ComboBox亚音频编码.Items262"), resources.GetString("ComboBox亚音频编码.Items263"), resources.GetString("ComboBox亚音频编码.Items264"), resources.GetString("ComboBox亚音频编码.Items265")})
        Me.ComboBox亚音频编码.Name = "ComboBox亚音频编码"
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Font = Nothing
        Me.Label15.Name = "Label15"
        Me.ComboBox亚音频解码.AccessibleDescription = Nothing
        Me.ComboBox亚音频解码.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox亚音频解码, "ComboBox亚音频解码")
        Me.ComboBox亚音频解码.BackgroundImage = Nothing
        Me.ComboBox亚音频解码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音频解码.Font = Nothing
        Me.ComboBox亚音频解码.FormattingEnabled = True
        Me.ComboBox亚音频解码.Items.AddRange(New Object() {resources.GetString("ComboBox亚音频解码.Items"), resources.GetString("ComboBox亚音频解码.Items1"), resources.GetString("ComboBox亚音频解码.Items2"), resources.GetString("ComboBox亚音频解码.Items3"), resources.GetString("ComboBox亚音频解码.Items4"), resources.GetString("ComboBox亚音频解码.Items5"), resources.GetString("ComboBox亚音频解码.Items6"), resources.GetString("ComboBox亚音频解码.Items7"), resources.GetString("ComboBox亚音频解码.Items8"), resources.GetString("ComboBox亚音频解码.Items9"), resources.GetString("ComboBox亚音频解码.Items10"), resources.GetString("ComboBox亚音频解码.Items11"), resources.GetString("ComboBox亚音频解码.Items12"), resources.GetString("ComboBox亚音频解码.Items13"), resources.GetString("ComboBox亚音频解码.Items14"), resources.GetString("ComboBox亚音频解码.Items15"), resources.GetString("ComboBox亚音频解码.Items16"), resources.GetString("ComboBox亚音频解码.Items17"), resources.GetString("ComboBox亚音频解码.Items18"), resources.GetString("ComboBox亚音频解码.Items19"), resources.GetString("ComboBox亚音频解码.Items20"), resources.GetString("ComboBox亚音频解码.Items21"), resources.GetString("ComboBox亚音频解码.Items22"), resources.GetString("ComboBox亚音频解码.Items23"), resources.GetString("ComboBox亚音频解码.Items24"), resources.GetString("ComboBox亚音频解码.Items25"), resources.GetString("ComboBox亚音频解码.Items26"), resources.GetString("ComboBox亚音频解码.Items27"), resources.GetString("ComboBox亚音频解码.Items28"), resources.GetString("ComboBox亚音频解码.Items29"), resources.GetString("ComboBox亚音频解码.Items30"), resources.GetString("ComboBox亚音频解码.Items31"), resources.GetString("ComboBox亚音频解码.Items32"), resources.GetString("ComboBox亚音频解码.Items33"), resources.GetString("ComboBox亚音频解码.Items34"), resources.GetString("ComboBox亚音频解码.Items35"), resources.GetString("ComboBox亚音频解码.Items36"), resources.GetString("ComboBox亚音频解码.Items37"), resources.GetString("ComboBox亚音频解码.Items38"), resources.GetString("ComboBox亚音频解码.Items39"), resources.GetString("ComboBox亚音频解码.Items40"), resources.GetString("ComboBox亚音频解码.Items41"), resources.GetString("ComboBox亚音频解码.Items42"), resources.GetString("ComboBox亚音频解码.Items43"), resources.GetString("ComboBox亚音频解码.Items44"), resources.GetString("ComboBox亚音频解码.Items45"), resources.GetString("ComboBox亚音频解码.Items46"), resources.GetString("ComboBox亚音频解码.Items47"), resources.GetString("ComboBox亚音频解码.Items48"), resources.GetString("ComboBox亚音频解码.Items49"), resources.GetString("ComboBox亚音频解码.Items50"), resources.GetString("ComboBox亚音频解码.Items51"), resources.GetString("ComboBox亚音频解码.Items52"), resources.GetString("ComboBox亚音频解码.Items53"), resources.GetString("ComboBox亚音频解码.Items54"), resources.GetString("ComboBox亚音频解码.Items55"), resources.GetString("ComboBox亚音频解码.Items56"), resources.GetString("ComboBox亚音频解码.Items57"), resources.GetString("ComboBox亚音频解码.Items58"), resources.GetString("ComboBox亚音频解码.Items59"), resources.GetString("ComboBox亚音频解码.Items60"), resources.GetString("ComboBox亚音频解码.Items61"), resources.GetString("ComboBox亚音频解码.Items62"), resources.GetString("ComboBox亚音频解码.Items63"), resources.GetString("ComboBox亚音频解码.Items64"), resources.GetString("ComboBox亚音频解码.Items65"), resources.GetString("ComboBox亚音频解码.Items66"), resources.GetString("ComboBox亚音频解码.Items67"), resources.GetString("ComboBox亚音频解码.Items68"), resources.GetString("ComboBox亚音频解码.Items69"), resources.GetString("ComboBox亚音频解码.Items70"), resources.GetString("ComboBox亚音频解码.Items71"), resources.GetString("ComboBox亚音频解码.Items72"), resources.GetString("ComboBox亚音频解码.Items73"), resources.GetString("ComboBox亚音频解码.Items74"), resources.GetString("ComboBox亚音频解码.Items75"), resources.GetString("ComboBox亚音频解码.Items76"), resources.GetString("ComboBox亚音频解码.Items77"), resources.GetString("ComboBox亚音频解码.Items78"), resources.GetString("ComboBox亚音频解码.Items79"), resources.GetString("ComboBox亚音频解码.Items80"), resources.GetString("ComboBox亚音频解码.Items81"), resources.GetString("ComboBox亚音频解码.Items82"), resources.GetString("ComboBox亚音频解码.Items83"), resources.GetString("ComboBox亚音频解码.Items84"), resources.GetString("ComboBox亚音频解码.Items85"), resources.GetString("ComboBox亚音频解码.Items86"), resources.GetString("ComboBox亚音频解码.Items87"), resources.GetString("ComboBox亚音频解码.Items88"), resources.GetString("ComboBox亚音频解码.Items89"), resources.GetString("ComboBox亚音频解码.Items90"), resources.GetString("ComboBox亚音频解码.Items91"), resources.GetString("ComboBox亚音频解码.Items92"), resources.GetString("ComboBox亚音频解码.Items93"), resources.GetString("ComboBox亚音频解码.Items94"), resources.GetString("ComboBox亚音频解码.Items95"), resources.GetString("ComboBox亚音频解码.Items96"), resources.GetString("ComboBox亚音频解码.Items97"), resources.GetString("ComboBox亚音频解码.Items98"), resources.GetString("ComboBox亚音频解码.Items99"), resources.GetString("ComboBox亚音频解码.Items100"), resources.GetString("ComboBox亚音频解码.Items101"), resources.GetString("ComboBox亚音频解码.Items102"), resources.GetString("ComboBox亚音频解码.Items103"), resources.GetString("ComboBox亚音频解码.Items104"), resources.GetString("ComboBox亚音频解码.Items105"), resources.GetString("ComboBox亚音频解码.Items106"), resources.GetString("ComboBox亚音频解码.Items107"), resources.GetString("ComboBox亚音频解码.Items108"), resources.GetString("ComboBox亚音频解码.Items109"), resources.GetString("ComboBox亚音频解码.Items110"), resources.GetString("ComboBox亚音频解码.Items111"), resources.GetString("ComboBox亚音频解码.Items112"), resources.GetString("ComboBox亚音频解码.Items113"), resources.GetString("ComboBox亚音频解码.Items114"), resources.GetString("ComboBox亚音频解码.Items115"), resources.GetString("ComboBox亚音频解码.Items116"), resources.GetString("ComboBox亚音频解码.Items117"), resources.GetString("ComboBox亚音频解码.Items118"), resources.GetString("ComboBox亚音频解码.Items119"), resources.GetString("ComboBox亚音频解码.Items120"), resources.GetString("ComboBox亚音频解码.Items121"), resources.GetString("ComboBox亚音频解码.Items122"), resources.GetString("ComboBox亚音频解码.Items123"), resources.GetString("ComboBox亚音频解码.Items124"), resources.GetString("ComboBox亚音频解码.Items125"), resources.GetString("ComboBox亚音频解码.Items126"), resources.GetString("ComboBox亚音频解码.Items127"), resources.GetString("ComboBox亚音频解码.Items128"), resources.GetString("ComboBox亚音频解码.Items129"), resources.GetString("ComboBox亚音频解码.Items130"), resources.GetString("ComboBox亚音频解码.Items131"), resources.GetString("ComboBox亚音频解码.Items132"), resources.GetString("ComboBox亚音频解码.Items133"), resources.GetString("ComboBox亚音频解码.Items134"), resources.GetString("ComboBox亚音频解码.Items135"), resources.GetString("ComboBox亚音频解码.Items136"), resources.GetString("ComboBox亚音频解码.Items137"), resources.GetString("ComboBox亚音频解码.Items138"), resources.GetString("ComboBox亚音频解码.Items139"), resources.GetString("ComboBox亚音频解码.Items140"), resources.GetString("ComboBox亚音频解码.Items141"), resources.GetString("ComboBox亚音频解码.Items142"), resources.GetString("ComboBox亚音频解码.Items143"), resources.GetString("ComboBox亚音频解码.Items144"), resources.GetString("ComboBox亚音频解码.Items145"), resources.GetString("ComboBox亚音频解码.Items146"), resources.GetString("ComboBox亚音频解码.Items147"), resources.GetString("ComboBox亚音频解码.Items148"), resources.GetString("ComboBox亚音频解码.Items149"), resources.GetString("ComboBox亚音频解码.Items150"), resources.GetString("ComboBox亚音频解码.Items151"), resources.GetString("ComboBox亚音频解码.Items152"), resources.GetString("ComboBox亚音频解码.Items153"), resources.GetString("ComboBox亚音频解码.Items154"), resources.GetString("ComboBox亚音频解码.Items155"), resources.GetString("ComboBox亚音频解码.Items156"), resources.GetString("ComboBox亚音频解码.Items157"), resources.GetString("ComboBox亚音频解码.Items158"), resources.GetString("ComboBox亚音频解码.Items159"), resources.GetString("ComboBox亚音频解码.Items160"), resources.GetString("ComboBox亚音频解码.Items161"), resources.GetString("ComboBox亚音频解码.Items162"), resources.GetString("ComboBox亚音频解码.Items163"), resources.GetString("ComboBox亚音频解码.Items164"), resources.GetString("ComboBox亚音频解码.Items165"), resources.GetString("ComboBox亚音频解码.Items166"), resources.GetString("ComboBox亚音频解码.Items167"), resources.GetString("ComboBox亚音频解码.Items168"), resources.GetString("ComboBox亚音频解码.Items169"), resources.GetString("ComboBox亚音频解码.Items170"), resources.GetString("ComboBox亚音频解码.Items171"), resources.GetString("ComboBox亚音频解码.Items172"), resources.GetString("ComboBox亚音频解码.Items173"), resources.GetString("ComboBox亚音频解码.Items174"), resources.GetString("ComboBox亚音频解码.Items175"), resources.GetString("ComboBox亚音频解码.Items176"), resources.GetString("ComboBox亚音频解码.Items177"), resources.GetString("ComboBox亚音频解码.Items178"), resources.GetString("ComboBox亚音频解码.Items179"), resources.GetString("ComboBox亚音频解码.Items180"), resources.GetString("ComboBox亚音频解码.Items181"), resources.GetString("ComboBox亚音频解码.Items182"), resources.GetString("ComboBox亚音频解码.Items183"), resources.GetString("ComboBox亚音频解码.Items184"), resources.GetString("ComboBox亚音频解码.Items185"), resources.GetString("ComboBox亚音频解码.Items186"), resources.GetString("ComboBox亚音频解码.Items187"), resources.GetString("ComboBox亚音频解码.Items188"), resources.GetString("ComboBox亚音频解码.Items189"), resources.GetString("ComboBox亚音频解码.Items190"), resources.GetString("ComboBox亚音频解码.Items191"), resources.GetString("ComboBox亚音频解码.Items192"), resources.GetString("ComboBox亚音频解码.Items193"), resources.GetString("ComboBox亚音频解码.Items194"), resources.GetString("ComboBox亚音频解码.Items195"), resources.GetString("ComboBox亚音频解码.Items196"), resources.GetString("ComboBox亚音频解码.Items197"), resources.GetString("ComboBox亚音频解码.Items198"), resources.GetString("ComboBox亚音频解码.Items199"), resources.GetString("ComboBox亚音频解码.Items200"), resources.GetString("ComboBox亚音频解码.Items201"), resources.GetString("ComboBox亚音频解码.Items202"), resources.GetString("ComboBox亚音频解码.Items203"), resources.GetString("ComboBox亚音频解码.Items204"), resources.GetString("ComboBox亚音频解码.Items205"), resources.GetString("ComboBox亚音频解码.Items206"), resources.GetString("ComboBox亚音频解码.Items207"), resources.GetString("ComboBox亚音频解码.Items208"), resources.GetString("ComboBox亚音频解码.Items209"), resources.GetString("ComboBox亚音频解码.Items210"), resources.GetString("ComboBox亚音频解码.Items211"), resources.GetString("ComboBox亚音频解码.Items212"), resources.GetString("ComboBox亚音频解码.Items213"), resources.GetString("ComboBox亚音频解码.Items214"), resources.GetString("ComboBox亚音频解码.Items215"), resources.GetString("ComboBox亚音频解码.Items216"), resources.GetString("ComboBox亚音频解码.Items217"), resources.GetString("ComboBox亚音频解码.Items218"), resources.GetString("ComboBox亚音频解码.Items219"), resources.GetString("ComboBox亚音频解码.Items220"), resources.GetString("ComboBox亚音频解码.Items221"), resources.GetString("ComboBox亚音频解码.Items222"), resources.GetString("ComboBox亚音频解码.Items223"), resources.GetString("ComboBox亚音频解码.Items224"), resources.GetString("ComboBox亚音频解码.Items225"), resources.GetString("ComboBox亚音频解码.Items226"), resources.GetString("ComboBox亚音频解码.Items227"), resources.GetString("ComboBox亚音频解码.Items228"), resources.GetString("ComboBox亚音频解码.Items229"), resources.GetString("ComboBox亚音频解码.Items230"), resources.GetString("ComboBox亚音频解码.Items231"), resources.GetString("ComboBox亚音频解码.Items232"), resources.GetString("ComboBox亚音频解码.Items233"), resources.GetString("ComboBox亚音频解码.Items234"), resources.GetString("ComboBox亚音频解码.Items235"), resources.GetString("ComboBox亚音频解码.Items236"), resources.GetString("ComboBox亚音频解码.Items237"), resources.GetString("ComboBox亚音频解码.Items238"), resources.GetString("ComboBox亚音频解码.Items239"), resources.GetString("ComboBox亚音频解码.Items240"), resources.GetString("ComboBox亚音频解码.Items241"), resources.GetString("ComboBox亚音频解码.Items242"), resources.GetString("ComboBox亚音频解码.Items243"), resources.GetString("ComboBox亚音频解码.Items244"), resources.GetString("ComboBox亚音频解码.Items245"), resources.GetString("ComboBox亚音频解码.Items246"), resources.GetString("ComboBox亚音频解码.Items247"), resources.GetString("ComboBox亚音频解码.Items248"), resources.GetString("ComboBox亚音频解码.Items249"), resources.GetString("ComboBox亚音频解码.Items250"), resources.GetString("ComboBox亚音频解码.Items251"), resources.GetString("ComboBox亚音频解码.Items252"), resources.GetString("ComboBox亚音频解码.Items253"), resources.GetString("ComboBox亚音频解码.Items254"), resources.GetString("ComboBox亚音频解码.Items255"), resources.GetString("ComboBox亚音频解码.Items256"), resources.GetString("ComboBox亚音频解码.Items257"), resources.GetString("ComboBox亚音频解码.Items258"), resources.GetString("ComboBox亚音频解码.Items259"), resources.GetString("ComboBox亚音频解码.Items260"), resources.GetString("ComboBox亚音频解码.Items261"), resources.GetString("ComboBox亚音频解码.Items262"), resources.GetString("ComboBox亚音频解码.Items263"), resources.GetString("ComboBox亚音频解码.Items264"), resources.GetString("ComboBox亚音频解码.Items265")})
        Me.ComboBox亚音频解码.Name = "ComboBox亚音频解码"
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        Me.TextBox接收频率.AccessibleDescription = Nothing
        Me.TextBox接收频率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox接收频率, "TextBox接收频率")
        Me.TextBox接收频率.BackgroundImage = Nothing
        Me.TextBox接收频率.Font = Nothing
        Me.TextBox接收频率.Name = "TextBox接收频率"
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        Me.TextBox发射频率.AccessibleDescription = Nothing
        Me.TextBox发射频率.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox发射频率, "TextBox发射频率")
        Me.TextBox发射频率.BackgroundImage = Nothing
        Me.TextBox发射频率.Font = Nothing
        Me.TextBox发射频率.Name = "TextBox发射频率"
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label64.AccessibleDescription = Nothing
        Me.Label64.AccessibleName = Nothing
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Font = Nothing
        Me.Label64.Name = "Label64"
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯模式)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急信道)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCall铃)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.CheckBox扩频)
        Me.GroupBox1.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.CheckBox启用收音机)
        Me.GroupBox1.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.ComboBox自动关机)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控延时)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.ComboBox消除尾音)
        Me.GroupBox1.Controls.Add(Me.Label消除尾音)
        Me.GroupBox1.Controls.Add(Me.CheckBox键锁定)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示1)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示信道别名)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示2)
        Me.GroupBox1.Controls.Add(Me.CheckBox收音机自动切换)
        Me.GroupBox1.Controls.Add(Me.ComboBox步进频率)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox键盘锁)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.ComboBox扫描模式)
        Me.GroupBox1.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox工作模式)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射结束音)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label发射时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射时间)
        Me.GroupBox1.Controls.Add(Me.Label接收时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox接收时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox宽窄带总设)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.CheckBox倒频)
        Me.GroupBox1.Controls.Add(Me.CheckBox开机密码)
        Me.GroupBox1.Controls.Add(Me.CheckBox频率模式开)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBox开机密码)
        Me.GroupBox1.Controls.Add(Me.CheckBox屏蔽菜单)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示功率菜单)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ComboBox背光灯模式.AccessibleDescription = Nothing
        Me.ComboBox背光灯模式.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox背光灯模式, "ComboBox背光灯模式")
        Me.ComboBox背光灯模式.BackgroundImage = Nothing
        Me.ComboBox背光灯模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯模式.Font = Nothing
        Me.ComboBox背光灯模式.FormattingEnabled = True
        Me.ComboBox背光灯模式.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯模式.Items"), resources.GetString("ComboBox背光灯模式.Items1"), resources.GetString("ComboBox背光灯模式.Items2"), resources.GetString("ComboBox背光灯模式.Items3"), resources.GetString("ComboBox背光灯模式.Items4"), resources.GetString("ComboBox背光灯模式.Items5"), resources.GetString("ComboBox背光灯模式.Items6")})
        Me.ComboBox背光灯模式.Name = "ComboBox背光灯模式"
        Me.Label67.AccessibleDescription = Nothing
        Me.Label67.AccessibleName = Nothing
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Font = Nothing
        Me.Label67.Name = "Label67"
        Me.ComboBox紧急信道.AccessibleDescription = Nothing
        Me.ComboBox紧急信道.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox紧急信道, "ComboBox紧急信道")
        Me.ComboBox紧急信道.BackgroundImage = Nothing
        Me.ComboBox紧急信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急信道.Font = Nothing
        Me.ComboBox紧急信道.FormattingEnabled = True
        Me.ComboBox紧急信道.Items.AddRange(New Object() {resources.GetString("ComboBox紧急信道.Items"), resources.GetString("ComboBox紧急信道.Items1"), resources.GetString("ComboBox紧急信道.Items2"), resources.GetString("ComboBox紧急信道.Items3"), resources.GetString("ComboBox紧急信道.Items4"), resources.GetString("ComboBox紧急信道.Items5"), resources.GetString("ComboBox紧急信道.Items6"), resources.GetString("ComboBox紧急信道.Items7"), resources.GetString("ComboBox紧急信道.Items8"), resources.GetString("ComboBox紧急信道.Items9"), resources.GetString("ComboBox紧急信道.Items10"), resources.GetString("ComboBox紧急信道.Items11"), resources.GetString("ComboBox紧急信道.Items12"), resources.GetString("ComboBox紧急信道.Items13"), resources.GetString("ComboBox紧急信道.Items14"), resources.GetString("ComboBox紧急信道.Items15"), resources.GetString("ComboBox紧急信道.Items16"), resources.GetString("ComboBox紧急信道.Items17"), resources.GetString("ComboBox紧急信道.Items18"), resources.GetString("ComboBox紧急信道.Items19"), resources.GetString("ComboBox紧急信道.Items20"), resources.GetString("ComboBox紧急信道.Items21"), resources.GetString("ComboBox紧急信道.Items22"), resources.GetString("ComboBox紧急信道.Items23"), resources.GetString("ComboBox紧急信道.Items24"), resources.GetString("ComboBox紧急信道.Items25"), resources.GetString("ComboBox紧急信道.Items26"), resources.GetString("ComboBox紧急信道.Items27"), resources.GetString("ComboBox紧急信道.Items28"), resources.GetString("ComboBox紧急信道.Items29"), resources.GetString("ComboBox紧急信道.Items30"), resources.GetString("ComboBox紧急信道.Items31"), resources.GetString("ComboBox紧急信道.Items32"), resources.GetString("ComboBox紧急信道.Items33"), resources.GetString("ComboBox紧急信道.Items34"), resources.GetString("ComboBox紧急信道.Items35"), resources.GetString("ComboBox紧急信道.Items36"), resources.GetString("ComboBox紧急信道.Items37"), resources.GetString("ComboBox紧急信道.Items38"), resources.GetString("ComboBox紧急信道.Items39"), resources.GetString("ComboBox紧急信道.Items40"), resources.GetString("ComboBox紧急信道.Items41"), resources.GetString("ComboBox紧急信道.Items42"), resources.GetString("ComboBox紧急信道.Items43"), resources.GetString("ComboBox紧急信道.Items44"), resources.GetString("ComboBox紧急信道.Items45"), resources.GetString("ComboBox紧急信道.Items46"), resources.GetString("ComboBox紧急信道.Items47"), resources.GetString("ComboBox紧急信道.Items48"), resources.GetString("ComboBox紧急信道.Items49"), resources.GetString("ComboBox紧急信道.Items50"), resources.GetString("ComboBox紧急信道.Items51"), resources.GetString("ComboBox紧急信道.Items52"), resources.GetString("ComboBox紧急信道.Items53"), resources.GetString("ComboBox紧急信道.Items54"), resources.GetString("ComboBox紧急信道.Items55"), resources.GetString("ComboBox紧急信道.Items56"), resources.GetString("ComboBox紧急信道.Items57"), resources.GetString("ComboBox紧急信道.Items58"), resources.GetString("ComboBox紧急信道.Items59"), resources.GetString("ComboBox紧急信道.Items60"), resources.GetString("ComboBox紧急信道.Items61"), resources.GetString("ComboBox紧急信道.Items62"), resources.GetString("ComboBox紧急信道.Items63"), resources.GetString("ComboBox紧急信道.Items64"), resources.GetString("ComboBox紧急信道.Items65"), resources.GetString("ComboBox紧急信道.Items66"), resources.GetString("ComboBox紧急信道.Items67"), resources.GetString("ComboBox紧急信道.Items68"), resources.GetString("ComboBox紧急信道.Items69"), resources.GetString("ComboBox紧急信道.Items70"), resources.GetString("ComboBox紧急信道.Items71"), resources.GetString("ComboBox紧急信道.Items72"), resources.GetString("ComboBox紧急信道.Items73"), resources.GetString("ComboBox紧急信道.Items74"), resources.GetString("ComboBox紧急信道.Items75"), resources.GetString("ComboBox紧急信道.Items76"), resources.GetString("ComboBox紧急信道.Items77"), resources.GetString("ComboBox紧急信道.Items78"), resources.GetString("ComboBox紧急信道.Items79"), resources.GetString("ComboBox紧急信道.Items80"), resources.GetString("ComboBox紧急信道.Items81"), resources.GetString("ComboBox紧急信道.Items82"), resources.GetString("ComboBox紧急信道.Items83"), resources.GetString("ComboBox紧急信道.Items84"), resources.GetString("ComboBox紧急信道.Items85"), resources.GetString("ComboBox紧急信道.Items86"), resources.GetString("ComboBox紧急信道.Items87"), resources.GetString("ComboBox紧急信道.Items88"), resources.GetString("ComboBox紧急信道.Items89"), resources.GetString("ComboBox紧急信道.Items90"), resources.GetString("ComboBox紧急信道.Items91"), resources.GetString("ComboBox紧急信道.Items92"), resources.GetString("ComboBox紧急信道.Items93"), resources.GetString("ComboBox紧急信道.Items94"), resources.GetString("ComboBox紧急信道.Items95"), resources.GetString("ComboBox紧急信道.Items96"), resources.GetString("ComboBox紧急信道.Items97"), resources.GetString("ComboBox紧急信道.Items98"), resources.GetString("ComboBox紧急信道.Items99"), resources.GetString("ComboBox紧急信道.Items100"), resources.GetString("ComboBox紧急信道.Items101"), resources.GetString("ComboBox紧急信道.Items102"), resources.GetString("ComboBox紧急信道.Items103"), resources.GetString("ComboBox紧急信道.Items104"), resources.GetString("ComboBox紧急信道.Items105"), resources.GetString("ComboBox紧急信道.Items106"), resources.GetString("ComboBox紧急信道.Items107"), resources.GetString("ComboBox紧急信道.Items108"), resources.GetString("ComboBox紧急信道.Items109"), resources.GetString("ComboBox紧急信道.Items110"), resources.GetString("ComboBox紧急信道.Items111"), resources.GetString("ComboBox紧急信道.Items112"), resources.GetString("ComboBox紧急信道.Items113"), resources.GetString("ComboBox紧急信道.Items114"), resources.GetString("ComboBox紧急信道.Items115"), resources.GetString("ComboBox紧急信道.Items116"), resources.GetString("ComboBox紧急信道.Items117"), resources.GetString("ComboBox紧急信道.Items118"), resources.GetString("ComboBox紧急信道.Items119"), resources.GetString("ComboBox紧急信道.Items120"), resources.GetString("ComboBox紧急信道.Items121"), resources.GetString("ComboBox紧急信道.Items122"), resources.GetString("ComboBox紧急信道.Items123"), resources.GetString("ComboBox紧急信道.Items124"), resources.GetString("ComboBox紧急信道.Items125"), resources.GetString("ComboBox紧急信道.Items126"), resources.GetString("ComboBox紧急信道.Items127"), resources.GetString("ComboBox紧急信道.Items128"), resources.GetString("ComboBox紧急信道.Items129"), resources.GetString("ComboBox紧急信道.Items130"), resources.GetString("ComboBox紧急信道.Items131"), resources.GetString("ComboBox紧急信道.Items132"), resources.GetString("ComboBox紧急信道.Items133"), resources.GetString("ComboBox紧急信道.Items134"), resources.GetString("ComboBox紧急信道.Items135"), resources.GetString("ComboBox紧急信道.Items136"), resources.GetString("ComboBox紧急信道.Items137"), resources.GetString("ComboBox紧急信道.Items138"), resources.GetString("ComboBox紧急信道.Items139"), resources.GetString("ComboBox紧急信道.Items140"), resources.GetString("ComboBox紧急信道.Items141"), resources.GetString("ComboBox紧急信道.Items142"), resources.GetString("ComboBox紧急信道.Items143"), resources.GetString("ComboBox紧急信道.Items144"), resources.GetString("ComboBox紧急信道.Items145"), resources.GetString("ComboBox紧急信道.Items146"), resources.GetString("ComboBox紧急信道.Items147"), resources.GetString("ComboBox紧急信道.Items148"), resources.GetString("ComboBox紧急信道.Items149"), resources.GetString("ComboBox紧急信道.Items150"), resources.GetString("ComboBox紧急信道.Items151"), resources.GetString("ComboBox紧急信道.Items152"), resources.GetString("ComboBox紧急信道.Items153"), resources.GetString("ComboBox紧急信道.Items154"), resources.GetString("ComboBox紧急信道.Items155"), resources.GetString("ComboBox紧急信道.Items156"), resources.GetString("ComboBox紧急信道.Items157"), resources.GetString("ComboBox紧急信道.Items158"), resources.GetString("ComboBox紧急信道.Items159"), resources.GetString("ComboBox紧急信道.Items160"), resources.GetString("ComboBox紧急信道.Items161"), resources.GetString("ComboBox紧急信道.Items162"), resources.GetString("ComboBox紧急信道.Items163"), resources.GetString("ComboBox紧急信道.Items164"), resources.GetString("ComboBox紧急信道.Items165"), resources.GetString("ComboBox紧急信道.Items166"), resources.GetString("ComboBox紧急信道.Items167"), resources.GetString("ComboBox紧急信道.Items168"), resources.GetString("ComboBox紧急信道.Items169"), resources.GetString("ComboBox紧急信道.Items170"), resources.GetString("ComboBox紧急信道.Items171"), resources.GetString("ComboBox紧急信道.Items172"), resources.GetString("ComboBox紧急信道.Items173"), resources.GetString("ComboBox紧急信道.Items174"), resources.GetString("ComboBox紧急信道.Items175"), resources.GetString("ComboBox紧急信道.Items176"), resources.GetString("ComboBox紧急信道.Items177"), resources.GetString("ComboBox紧急信道.Items178"), resources.GetString("ComboBox紧急信道.Items179"), resources.GetString("ComboBox紧急信道.Items180"), resources.GetString("ComboBox紧急信道.Items181"), resources.GetString("ComboBox紧急信道.Items182"), resources.GetString("ComboBox紧急信道.Items183"), resources.GetString("ComboBox紧急信道.Items184"), resources.GetString("ComboBox紧急信道.Items185"), resources.GetString("ComboBox紧急信道.Items186"), resources.GetString("ComboBox紧急信道.Items187"), resources.GetString("ComboBox紧急信道.Items188"), resources.GetString("ComboBox紧急信道.Items189"), resources.GetString("ComboBox紧急信道.Items190"), resources.GetString("ComboBox紧急信道.Items191"), resources.GetString("ComboBox紧急信道.Items192"), resources.GetString("ComboBox紧急信道.Items193"), resources.GetString("ComboBox紧急信道.Items194"), resources.GetString("ComboBox紧急信道.Items195"), resources.GetString("ComboBox紧急信道.Items196"), resources.GetString("ComboBox紧急信道.Items197"), resources.GetString("ComboBox紧急信道.Items198"), resources.GetString("ComboBox紧急信道.Items199")})
        Me.ComboBox紧急信道.Name = "ComboBox紧急信道"
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Font = Nothing
        Me.Label37.Name = "Label37"
        Me.ComboBoxCall铃.AccessibleDescription = Nothing
        Me.ComboBoxCall铃.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxCall铃, "ComboBoxCall铃")
        Me.ComboBoxCall铃.BackgroundImage = Nothing
        Me.ComboBoxCall铃.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCall铃.Font = Nothing
        Me.ComboBoxCall铃.FormattingEnabled = True
        Me.ComboBoxCall铃.Items.AddRange(New Object() {resources.GetString("ComboBoxCall铃.Items"), resources.GetString("ComboBoxCall铃.Items1"), resources.GetString("ComboBoxCall铃.Items2"), resources.GetString("ComboBoxCall铃.Items3")})
        Me.ComboBoxCall铃.Name = "ComboBoxCall铃"
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Font = Nothing
        Me.Label36.Name = "Label36"
        Me.CheckBox扩频.AccessibleDescription = Nothing
        Me.CheckBox扩频.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox扩频, "CheckBox扩频")
        Me.CheckBox扩频.BackgroundImage = Nothing
        Me.CheckBox扩频.Font = Nothing
        Me.CheckBox扩频.Name = "CheckBox扩频"
        Me.CheckBox扩频.UseVisualStyleBackColor = True
        Me.TextBox电子串号.AccessibleDescription = Nothing
        Me.TextBox电子串号.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox电子串号, "TextBox电子串号")
        Me.TextBox电子串号.BackgroundImage = Nothing
        Me.TextBox电子串号.Font = Nothing
        Me.TextBox电子串号.Name = "TextBox电子串号"
        Me.Label30.AccessibleDescription = Nothing
        Me.Label30.AccessibleName = Nothing
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Font = Nothing
        Me.Label30.Name = "Label30"
        Me.CheckBox启用收音机.AccessibleDescription = Nothing
        Me.CheckBox启用收音机.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox启用收音机, "CheckBox启用收音机")
        Me.CheckBox启用收音机.BackgroundImage = Nothing
        Me.CheckBox启用收音机.Font = Nothing
        Me.CheckBox启用收音机.Name = "CheckBox启用收音机"
        Me.CheckBox启用收音机.UseVisualStyleBackColor = True
        Me.ComboBox优先信道.AccessibleDescription = Nothing
        Me.ComboBox优先信道.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox优先信道, "ComboBox优先信道")
        Me.ComboBox优先信道.BackgroundImage = Nothing
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道.Font = Nothing
        Me.ComboBox优先信道.FormattingEnabled = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column发射功率.DefaultCellStyle = DataGridViewCellStyle48
        Me.Column发射功率.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"Low", "High"})
        Me.Column发射功率.Name = "Column发射功率"
        Me.Column发射功率.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column宽窄带.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column宽窄带.DefaultCellStyle = DataGridViewCellStyle49
        Me.Column宽窄带.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
        Me.Column宽窄带.Name = "Column宽窄带"
        Me.Column宽窄带.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column繁忙禁发.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column繁忙禁发.DefaultCellStyle = DataGridViewCellStyle50
        Me.Column繁忙禁发.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Items.AddRange(New Object() {"No", "Carrier", "QT/DQT"})
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        Me.Column繁忙禁发.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column扫描添加.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column扫描添加.DefaultCellStyle = DataGridViewCellStyle51
        Me.Column扫描添加.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
        Me.Column扫描添加.Name = "Column扫描添加"
        Me.Column扫描添加.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column倒频.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column倒频.DefaultCellStyle = DataGridViewCellStyle52
        Me.Column倒频.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column倒频, "Column倒频")
        Me.Column倒频.Items.AddRange(New Object() {"OFF", "ON"})
        Me.Column倒频.Name = "Column倒频"
        Me.Column倒频.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnDTMF.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnDTMF.DefaultCellStyle = DataGridViewCellStyle53
        Me.ColumnDTMF.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.ColumnDTMF, "ColumnDTMF")
        Me.ColumnDTMF.Items.AddRange(New Object() {"OFF", "ON"})
        Me.ColumnDTMF.Name = "ColumnDTMF"
        Me.ColumnDTMF.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信道别名.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column信道别名.DefaultCellStyle = DataGridViewCellStyle54
        resources.ApplyResources(Me.Column信道别名, "Column信道别名")
        Me.Column信道别名.MaxInputLength = 6
        Me.Column信道别名.Name = "Column信道别名"
        Me.Column信道别名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column信道别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.Label38.Name = "Label38"
        Me.ComboBox1.Name = "ComboBox1"
        Me.GroupBox3.Name = "GroupBox3"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox2.Name = "CheckBox2"
        Me.TextBox1.Name = "TextBox1"
        Me.Label39.Name = "Label39"
        Me.ComboBox2.Name = "ComboBox2"
        Me.Label40.Name = "Label40"
        Me.ComboBox3.Name = "ComboBox3"
        Me.Label41.Name = "Label41"
        Me.ComboBox4.Name = "ComboBox4"
        Me.Label42.Name = "Label42"
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = Nothing
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox功率调试.ResumeLayout(False)
        Me.GroupBox功率调试.PerformLayout()
        Me.GroupBox调试窄带.ResumeLayout(False)
        Me.GroupBox调试窄带.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox调试宽带.ResumeLayout(False)
        Me.GroupBox调试宽带.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
