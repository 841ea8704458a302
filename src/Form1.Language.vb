Partial Public Class Form1
    Inherits Form

#Region "Language"
    ''' <summary>
    ''' Reloads all user-visible texts of the form, its channel grid and three dialogs for the
    ''' current UI culture. It must run on the UI thread because it changes controls directly. It
    ''' may be called repeatedly: each list is cleared before it is refilled, so entries are never
    ''' duplicated.
    ''' </summary>
    Public Sub Language_rs()
        ' Cursor.Current holds until the UI thread next processes messages. Nothing in this method
        ' pumps messages, so the wait cursor covers the whole reload.
        Cursor.Current = Cursors.WaitCursor
        ' This is read once here and reused by every Select Case below. The caller has to set
        ' Thread.CurrentThread.CurrentUICulture before calling, because both this value and every
        ' lookup through the resource manager follow that culture. CultureInfo.ToString returns
        ' the culture name, for example "zh-CHS" for the neutral Simplified Chinese culture. A
        ' specific culture such as "zh-CN" gives "zh-CN", which none of the Select Case branches
        ' accept.
        Language = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString

        ' ComponentResourceManager looks up keys of the form "ControlName.Property" in Form1's
        ' resources. For each property it takes the most specific culture available, from
        ' CurrentUICulture down to the neutral resources.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        ' ApplyResources sets every property stored for the key. When the culture's resources hold
        ' them, that includes Location and Size as well as Text, so a switch may move or resize
        ' controls. A key that matches nothing is ignored without an error. These literal names
        ' must therefore follow any rename of the designer field, or the control silently keeps
        ' its old text.
        resources.ApplyResources(MenuStrip1, "MenuStrip1")
        ' Each menu item needs its own call. ApplyResources on MenuStrip1 matched only keys that
        ' begin with that name and a dot, and it never walks into the strip's items. Leaving one
        ' of these calls out keeps that item in its old language while the items beside it change.
        resources.ApplyResources(文件FToolStripMenuItem, "文件FToolStripMenuItem")
        ' 新建NToolStripMenuItem shares its Click handler with ToolStripButton1, which empties every
        ' channel row through Channel_Nop and then runs Type_Option_Reset. The menu item and the
        ' button still have separate keys, so a translation added for one does not reach the
        ' other.
        resources.ApplyResources(新建NToolStripMenuItem, "新建NToolStripMenuItem")
        ' 打开OToolStripMenuItem and ToolStripButton2 share a handler that calls ReadLine_Text on
        ' the chosen file. That file stores list choices by index, so a file saved under one
        ' language opens under another with the same choices only while every culture keeps each
        ' list in the same order.
        resources.ApplyResources(打开OToolStripMenuItem, "打开OToolStripMenuItem")
        ' 保存SToolStripMenuItem and ToolStripButton3 share a handler that commits the cell being
        ' edited before the save dialog and WriteLine_Text run. The caption set here plays no part
        ' in that path; only the stored display properties change.
        resources.ApplyResources(保存SToolStripMenuItem, "保存SToolStripMenuItem")
        ' A separator shows no text, so this call applies only what the resources store for it,
        ' and it does nothing when they store nothing.
        resources.ApplyResources(ToolStripSeparator1, "ToolStripSeparator1")
        ' 退出XToolStripMenuItem closes the form, which runs the two-pass shrinking animation in
        ' Form1_FormClosing before the close goes ahead; the caption set here has no part in that
        ' path.
        resources.ApplyResources(退出XToolStripMenuItem, "退出XToolStripMenuItem")
        ' 编辑PToolStripMenuItem is the parent of the read and write items, and its key covers only
        ' its own caption and properties, not theirs.
        resources.ApplyResources(编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        ' 读频RToolStripMenuItem and ToolStripButton4 share a handler that clears
        ' publicva.F_Debugging, ends grid editing and then shows 读频提示框 modally. That dialog's own
        ' button texts and caption are reloaded at the end of this method from the dialog's own
        ' resources, not from these keys.
        resources.ApplyResources(读频RToolStripMenuItem, "读频RToolStripMenuItem")
        ' 写频WToolStripMenuItem pairs with ToolStripButton5 in the same way and opens 写频提示框 after
        ' committing the grid edit.
        resources.ApplyResources(写频WToolStripMenuItem, "写频WToolStripMenuItem")
        ' 通信端口CToolStripMenuItem holds COMToolStripMenuItem, and like the other parent items it
        ' needs its own key because ApplyResources does not descend into child items.
        resources.ApplyResources(通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        ' Only the stored properties of the port item are applied here. Its list of port names
        ' comes from GetSerialPortNames, not from resources, so this call does not rebuild it;
        ' COMToolStripMenuItem_Click refills it on the next click or drop-down.
        resources.ApplyResources(COMToolStripMenuItem, "COMToolStripMenuItem")
        ' 帮助HToolStripMenuItem holds 关于TCToolStripMenuItem, whose handler shows the default
        ' AboutBox关于 instance that this method also updates near its end.
        resources.ApplyResources(帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        resources.ApplyResources(关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        ' ToolStrip1 is applied before its buttons. As with the menu strip, the container's key
        ' does not reach the items on it, so every button and separator below has its own call.
        resources.ApplyResources(ToolStrip1, "ToolStrip1")
        ' ToolStripButton1 to ToolStripButton5 are wired to the same handlers as the file and edit
        ' menu items through shared Handles clauses, but each button has its own key, so its
        ' displayed properties are translated separately from the matching menu item.
        resources.ApplyResources(ToolStripButton1, "ToolStripButton1")
        resources.ApplyResources(ToolStripButton2, "ToolStripButton2")
        resources.ApplyResources(ToolStripButton3, "ToolStripButton3")
        resources.ApplyResources(ToolStripSeparator2, "ToolStripSeparator2")
        ' ToolStripButton5 is applied before ToolStripButton4. The order has no effect, since each
        ' call touches only its own button; by the Handles clauses 5 is the write button and 4 the
        ' read button.
        resources.ApplyResources(ToolStripButton5, "ToolStripButton5")
        resources.ApplyResources(ToolStripButton4, "ToolStripButton4")
        resources.ApplyResources(ToolStripSeparator3, "ToolStripSeparator3")
        ' ToolStripLabel1 and ToolStripLabel2 are set from their own keys like the buttons. A
        ' label whose key is found in no culture simply keeps its current text, since an unmatched
        ' key raises no error.
        resources.ApplyResources(ToolStripLabel1, "ToolStripLabel1")
        resources.ApplyResources(ToolStripSeparator4, "ToolStripSeparator4")
        resources.ApplyResources(ToolStripLabel2, "ToolStripLabel2")
        resources.ApplyResources(ToolStripSeparator5, "ToolStripSeparator5")
        ' The resource manager here is built without IgnoreCase, so key lookups match exactly.
        ' This literal has to spell the field name character for character, including its final
        ' character, or the label silently keeps its text.
        resources.ApplyResources(ToolStripLabel繁, "ToolStripLabel繁")
        ' StatusStrip1's key covers only the strip itself; the port label on it needs the separate
        ' call that follows.
        resources.ApplyResources(StatusStrip1, "StatusStrip1")
        ' Form1_Load writes the selected port name into this label before it calls this method. If
        ' the resources store a Text for this key, ApplyResources replaces the port name with that
        ' stored text, and the name returns only when COMToolStripMenuItem_MouseLeave writes it
        ' again.
        resources.ApplyResources(ToolStripStatusLabel端口, "ToolStripStatusLabel端口")

        ' GroupBox_Paint clears this box and draws box.Text itself, so the title set here reaches
        ' the screen through that handler. The top border starts 8 pixels past the measured title
        ' width, so a longer translation pushes the line further right: a title 60 pixels wide
        ' leaves the line starting at x 68.
        resources.ApplyResources(GroupBox侧键, "GroupBox侧键")
        ' GroupBox侧键2 and GroupBox侧键1 further down have their own keys and are both listed in
        ' GroupBox_Paint's Handles clause. A new group box meant to look the same has to be added
        ' to that clause as well as given a call here.
        resources.ApplyResources(GroupBox侧键2, "GroupBox侧键2")
        resources.ApplyResources(Label5, "Label5")

        ' Clearing drops the current choice, so SelectedIndex becomes -1. This method never
        ' restores it. A selection that should survive the language switch has to be read before
        ' the call and set again after it. The same applies to every Clear and refill that
        ' follows.
        ComboBox侧键2长按.Items.Clear()
        ' The key with no number suffix is index 0, and ItemsN is index N; this is the naming the
        ' Windows Forms designer gives localized list items. GetString returns Nothing when a key
        ' is found in no culture, including the neutral fallback. ComboBox items may not be
        ' Nothing, so one missing key makes AddRange throw partway, leaving only the entries
        ' before it in a list that was just cleared. A key present only in the default resources
        ' shows the default text instead of failing.
        Me.ComboBox侧键2长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2长按.Items"), _
                    resources.GetString("ComboBox侧键2长按.Items1"), _
                    resources.GetString("ComboBox侧键2长按.Items2"), _
                    resources.GetString("ComboBox侧键2长按.Items3"), _
                    resources.GetString("ComboBox侧键2长按.Items4"), _
                    resources.GetString("ComboBox侧键2长按.Items5"), _
                    resources.GetString("ComboBox侧键2长按.Items6"), _
                    resources.GetString("ComboBox侧键2长按.Items7"), _
                    resources.GetString("ComboBox侧键2长按.Items8"), _
                     resources.GetString("ComboBox侧键2长按.Items9")})
        ' ApplyResources never fills a list's items; it applies only properties stored for the box
        ' itself. That is why the items are read key by key just above.
        resources.ApplyResources(ComboBox侧键2长按, "ComboBox侧键2长按")


        resources.ApplyResources(Label6, "Label6")
        ' The list has 10 entries, Items to Items9, and is built the same way as 侧键2长按.
        ComboBox侧键2短按.Items.Clear()
        ' Type_Option_Reset selects index 2 in this list and in ComboBox侧键2长按, so both lists need
        ' at least three entries. Setting ComboBox.SelectedIndex past the last entry throws
        ' ArgumentOutOfRangeException, which would stop the reset partway through its assignments.
        Me.ComboBox侧键2短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键2短按.Items"), _
        resources.GetString("ComboBox侧键2短按.Items1"), _
        resources.GetString("ComboBox侧键2短按.Items2"), _
        resources.GetString("ComboBox侧键2短按.Items3"), _
        resources.GetString("ComboBox侧键2短按.Items4"), _
        resources.GetString("ComboBox侧键2短按.Items5"), _
        resources.GetString("ComboBox侧键2短按.Items6"), _
        resources.GetString("ComboBox侧键2短按.Items7"), _
        resources.GetString("ComboBox侧键2短按.Items8"), _
         resources.GetString("ComboBox侧键2短按.Items9")})
        ' After the refill the box has items but no selection. In Form1_Load the selection comes
        ' back because WriteLine_Text saved every option index to the file just before the culture
        ' was changed, and ReadLine_Text, which runs after this method, sets SelectedIndex again
        ' from that file.
        resources.ApplyResources(ComboBox侧键2短按, "ComboBox侧键2短按")

        ' GroupBox_Paint casts its sender to GroupBox and draws every box in its Handles clause
        ' the same way, GroupBox侧键1 among them, so the title set here decides where this box's top
        ' border resumes.
        resources.ApplyResources(GroupBox侧键1, "GroupBox侧键1")
        ' Label侧键1长按 and the list below are translated from separate keys, and each key falls back
        ' along the culture chain on its own. A label can therefore show a translated text while
        ' its list still shows the neutral texts, if only one of the two was translated.
        resources.ApplyResources(Label侧键1长按, "Label侧键1长按")
        ' The list has 10 entries, Items to Items9, in the same layout as the side key 2 lists.
        ComboBox侧键1长按.Items.Clear()
        ' Type_Option_Reset selects index 1 in this list and in ComboBox侧键1短按, so each needs at
        ' least two entries.
        Me.ComboBox侧键1长按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1长按.Items"), _
        resources.GetString("ComboBox侧键1长按.Items1"), _
        resources.GetString("ComboBox侧键1长按.Items2"), _
        resources.GetString("ComboBox侧键1长按.Items3"), _
        resources.GetString("ComboBox侧键1长按.Items4"), _
        resources.GetString("ComboBox侧键1长按.Items5"), _
        resources.GetString("ComboBox侧键1长按.Items6"), _
        resources.GetString("ComboBox侧键1长按.Items7"), _
        resources.GetString("ComboBox侧键1长按.Items8"), _
         resources.GetString("ComboBox侧键1长按.Items9")})
        ' WriteLine_Text saves this box as its SelectedIndex. The saved number names the same
        ' choice in every language only while each culture's Items to Items9 for this box keep one
        ' order; reordering them in one culture silently changes what old files select.
        resources.ApplyResources(ComboBox侧键1长按, "ComboBox侧键1长按")

        resources.ApplyResources(Label侧键1短按, "Label侧键1短按")
        ' The list has 10 entries, Items to Items9.
        ComboBox侧键1短按.Items.Clear()
        Me.ComboBox侧键1短按.Items.AddRange(New Object() {resources.GetString("ComboBox侧键1短按.Items"), _
        resources.GetString("ComboBox侧键1短按.Items1"), _
        resources.GetString("ComboBox侧键1短按.Items2"), _
        resources.GetString("ComboBox侧键1短按.Items3"), _
        resources.GetString("ComboBox侧键1短按.Items4"), _
        resources.GetString("ComboBox侧键1短按.Items5"), _
        resources.GetString("ComboBox侧键1短按.Items6"), _
        resources.GetString("ComboBox侧键1短按.Items7"), _
        resources.GetString("ComboBox侧键1短按.Items8"), _
         resources.GetString("ComboBox侧键1短按.Items9")})
        resources.ApplyResources(ComboBox侧键1短按, "ComboBox侧键1短按")

        resources.ApplyResources(Label长按时间, "Label长按时间")
        ' Type_Option_Reset selects index 4 here, the fifth of the six entries.
        ComboBox长按时间.Items.Clear()
        ' The list has 6 entries, Items to Items5, so index 5 is the last valid position.
        Me.ComboBox长按时间.Items.AddRange(New Object() {resources.GetString("ComboBox长按时间.Items"), _
                                                                resources.GetString("ComboBox长按时间.Items1"), _
                                                             resources.GetString("ComboBox长按时间.Items2"), _
                                                             resources.GetString("ComboBox长按时间.Items3"), _
                                                                resources.GetString("ComboBox长按时间.Items4"), _
                                                             resources.GetString("ComboBox长按时间.Items5")})
        resources.ApplyResources(ComboBox长按时间, "ComboBox长按时间")


        ' GroupBoxDTMF is in GroupBox_Paint's Handles clause, so its title is drawn by that
        ' handler from the Text set here.
        resources.ApplyResources(GroupBoxDTMF, "GroupBoxDTMF")
        ' TextBoxPTTID码 is in 选项控件 and is saved as plain text. If its resources store a Text, this
        ' call replaces what was typed; in Form1_Load the typed text returns because ReadLine_Text
        ' runs after this method.
        resources.ApplyResources(TextBoxPTTID码, "TextBoxPTTID码")
        resources.ApplyResources(LabelPTTID码, "LabelPTTID码")
        ' Type_Option_Reset selects index 0 in this list, so only its first entry is needed for
        ' the reset.
        ComboBoxPTTID.Items.Clear()
        ' The list has 4 entries, indexes 0 to 3.
        Me.ComboBoxPTTID.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID.Items"), _
        resources.GetString("ComboBoxPTTID.Items1"), _
        resources.GetString("ComboBoxPTTID.Items2"), _
        resources.GetString("ComboBoxPTTID.Items3")})
        ' ComboBoxPTTID and TextBoxPTTID码 are separate entries in 选项控件: the list is saved by index
        ' and the box by text, so a language switch changes the words the list shows but not what
        ' either control writes to the file.
        resources.ApplyResources(ComboBoxPTTID, "ComboBoxPTTID")
        ' CheckBox侧音 is saved as True or False, values no language changes, so only its caption is
        ' affected here; Type_Option_Reset checks it by default.
        resources.ApplyResources(CheckBox侧音, "CheckBox侧音")
        resources.ApplyResources(LabelPTTID, "LabelPTTID")
        ' Type_Option_Reset selects index 7 here and in ComboBox双音码静音时间, the eighth entry of each
        ' 256-entry list.
        ComboBox双音码延时时间.Items.Clear()
        ' The list has 256 entries, Items to Items255, so SelectedIndex ranges from 0 to 255.
        ' 双音码静音时间 below has the same 256 entries, and 首位码延时时间 has 90. Every one of the 256 keys
        ' must exist, for the reason given at the first list.
        Me.ComboBox双音码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码延时时间.Items"), _
            resources.GetString("ComboBox双音码延时时间.Items1"), _
            resources.GetString("ComboBox双音码延时时间.Items2"), _
            resources.GetString("ComboBox双音码延时时间.Items3"), _
            resources.GetString("ComboBox双音码延时时间.Items4"), _
            resources.GetString("ComboBox双音码延时时间.Items5"), _
            resources.GetString("ComboBox双音码延时时间.Items6"), _
            resources.GetString("ComboBox双音码延时时间.Items7"), _
            resources.GetString("ComboBox双音码延时时间.Items8"), _
            resources.GetString("ComboBox双音码延时时间.Items9"), _
            resources.GetString("ComboBox双音码延时时间.Items10"), _
            resources.GetString("ComboBox双音码延时时间.Items11"), _
            resources.GetString("ComboBox双音码延时时间.Items12"), _
            resources.GetString("ComboBox双音码延时时间.Items13"), _
            resources.GetString("ComboBox双音码延时时间.Items14"), _
            resources.GetString("ComboBox双音码延时时间.Items15"), _
            resources.GetString("ComboBox双音码延时时间.Items16"), _
            resources.GetString("ComboBox双音码延时时间.Items17"), _
            resources.GetString("ComboBox双音码延时时间.Items18"), _
            resources.GetString("ComboBox双音码延时时间.Items19"), _
            resources.GetString("ComboBox双音码延时时间.Items20"), _
            resources.GetString("ComboBox双音码延时时间.Items21"), _
            resources.GetString("ComboBox双音码延时时间.Items22"), _
            resources.GetString("ComboBox双音码延时时间.Items23"), _
            resources.GetString("ComboBox双音码延时时间.Items24"), _
            resources.GetString("ComboBox双音码延时时间.Items25"), _
            resources.GetString("ComboBox双音码延时时间.Items26"), _
            resources.GetString("ComboBox双音码延时时间.Items27"), _
            resources.GetString("ComboBox双音码延时时间.Items28"), _
            resources.GetString("ComboBox双音码延时时间.Items29"), _
            resources.GetString("ComboBox双音码延时时间.Items30"), _
            resources.GetString("ComboBox双音码延时时间.Items31"), _
            resources.GetString("ComboBox双音码延时时间.Items32"), _
            resources.GetString("ComboBox双音码延时时间.Items33"), _
            resources.GetString("ComboBox双音码延时时间.Items34"), _
            resources.GetString("ComboBox双音码延时时间.Items35"), _
            resources.GetString("ComboBox双音码延时时间.Items36"), _
            resources.GetString("ComboBox双音码延时时间.Items37"), _
            resources.GetString("ComboBox双音码延时时间.Items38"), _
            resources.GetString("ComboBox双音码延时时间.Items39"), _
            resources.GetString("ComboBox双音码延时时间.Items40"), _
            resources.GetString("ComboBox双音码延时时间.Items41"), _
            resources.GetString("ComboBox双音码延时时间.Items42"), _
            resources.GetString("ComboBox双音码延时时间.Items43"), _
            resources.GetString("ComboBox双音码延时时间.Items44"), _
            resources.GetString("ComboBox双音码延时时间.Items45"), _
            resources.GetString("ComboBox双音码延时时间.Items46"), _
            resources.GetString("ComboBox双音码延时时间.Items47"), _
            resources.GetString("ComboBox双音码延时时间.Items48"), _
            resources.GetString("ComboBox双音码延时时间.Items49"), _
            resources.GetString("ComboBox双音码延时时间.Items50"), _
            resources.GetString("ComboBox双音码延时时间.Items51"), _
            resources.GetString("ComboBox双音码延时时间.Items52"), _
            resources.GetString("ComboBox双音码延时时间.Items53"), _
            resources.GetString("ComboBox双音码延时时间.Items54"), _
            resources.GetString("ComboBox双音码延时时间.Items55"), _
            resources.GetString("ComboBox双音码延时时间.Items56"), _
            resources.GetString("ComboBox双音码延时时间.Items57"), _
            resources.GetString("ComboBox双音码延时时间.Items58"), _
            resources.GetString("ComboBox双音码延时时间.Items59"), _
            resources.GetString("ComboBox双音码延时时间.Items60"), _
            resources.GetString("ComboBox双音码延时时间.Items61"), _
            resources.GetString("ComboBox双音码延时时间.Items62"), _
            resources.GetString("ComboBox双音码延时时间.Items63"), _
            resources.GetString("ComboBox双音码延时时间.Items64"), _
            resources.GetString("ComboBox双音码延时时间.Items65"), _
            resources.GetString("ComboBox双音码延时时间.Items66"), _
            resources.GetString("ComboBox双音码延时时间.Items67"), _
            resources.GetString("ComboBox双音码延时时间.Items68"), _
            resources.GetString("ComboBox双音码延时时间.Items69"), _
            resources.GetString("ComboBox双音码延时时间.Items70"), _
            resources.GetString("ComboBox双音码延时时间.Items71"), _
            resources.GetString("ComboBox双音码延时时间.Items72"), _
            resources.GetString("ComboBox双音码延时时间.Items73"), _
            resources.GetString("ComboBox双音码延时时间.Items74"), _
            resources.GetString("ComboBox双音码延时时间.Items75"), _
            resources.GetString("ComboBox双音码延时时间.Items76"), _
            resources.GetString("ComboBox双音码延时时间.Items77"), _
            resources.GetString("ComboBox双音码延时时间.Items78"), _
            resources.GetString("ComboBox双音码延时时间.Items79"), _
            resources.GetString("ComboBox双音码延时时间.Items80"), _
            resources.GetString("ComboBox双音码延时时间.Items81"), _
            resources.GetString("ComboBox双音码延时时间.Items82"), _
            resources.GetString("ComboBox双音码延时时间.Items83"), _
            resources.GetString("ComboBox双音码延时时间.Items84"), _
            resources.GetString("ComboBox双音码延时时间.Items85"), _
            resources.GetString("ComboBox双音码延时时间.Items86"), _
            resources.GetString("ComboBox双音码延时时间.Items87"), _
            resources.GetString("ComboBox双音码延时时间.Items88"), _
            resources.GetString("ComboBox双音码延时时间.Items89"), _
            resources.GetString("ComboBox双音码延时时间.Items90"), _
            resources.GetString("ComboBox双音码延时时间.Items91"), _
            resources.GetString("ComboBox双音码延时时间.Items92"), _
            resources.GetString("ComboBox双音码延时时间.Items93"), _
            resources.GetString("ComboBox双音码延时时间.Items94"), _
            resources.GetString("ComboBox双音码延时时间.Items95"), _
            resources.GetString("ComboBox双音码延时时间.Items96"), _
            resources.GetString("ComboBox双音码延时时间.Items97"), _
            resources.GetString("ComboBox双音码延时时间.Items98"), _
            resources.GetString("ComboBox双音码延时时间.Items99"), _
            resources.GetString("ComboBox双音码延时时间.Items100"), _
            resources.GetString("ComboBox双音码延时时间.Items101"), _
            resources.GetString("ComboBox双音码延时时间.Items102"), _
            resources.GetString("ComboBox双音码延时时间.Items103"), _
            resources.GetString("ComboBox双音码延时时间.Items104"), _
            resources.GetString("ComboBox双音码延时时间.Items105"), _
            resources.GetString("ComboBox双音码延时时间.Items106"), _
            resources.GetString("ComboBox双音码延时时间.Items107"), _
            resources.GetString("ComboBox双音码延时时间.Items108"), _
            resources.GetString("ComboBox双音码延时时间.Items109"), _
            resources.GetString("ComboBox双音码延时时间.Items110"), _
            resources.GetString("ComboBox双音码延时时间.Items111"), _
            resources.GetString("ComboBox双音码延时时间.Items112"), _
            resources.GetString("ComboBox双音码延时时间.Items113"), _
            resources.GetString("ComboBox双音码延时时间.Items114"), _
            resources.GetString("ComboBox双音码延时时间.Items115"), _
            resources.GetString("ComboBox双音码延时时间.Items116"), _
            resources.GetString("ComboBox双音码延时时间.Items117"), _
            resources.GetString("ComboBox双音码延时时间.Items118"), _
            resources.GetString("ComboBox双音码延时时间.Items119"), _
            resources.GetString("ComboBox双音码延时时间.Items120"), _
            resources.GetString("ComboBox双音码延时时间.Items121"), _
            resources.GetString("ComboBox双音码延时时间.Items122"), _
            resources.GetString("ComboBox双音码延时时间.Items123"), _
            resources.GetString("ComboBox双音码延时时间.Items124"), _
            resources.GetString("ComboBox双音码延时时间.Items125"), _
            resources.GetString("ComboBox双音码延时时间.Items126"), _
            resources.GetString("ComboBox双音码延时时间.Items127"), _
            resources.GetString("ComboBox双音码延时时间.Items128"), _
            resources.GetString("ComboBox双音码延时时间.Items129"), _
            resources.GetString("ComboBox双音码延时时间.Items130"), _
            resources.GetString("ComboBox双音码延时时间.Items131"), _
            resources.GetString("ComboBox双音码延时时间.Items132"), _
            resources.GetString("ComboBox双音码延时时间.Items133"), _
            resources.GetString("ComboBox双音码延时时间.Items134"), _
            resources.GetString("ComboBox双音码延时时间.Items135"), _
            resources.GetString("ComboBox双音码延时时间.Items136"), _
            resources.GetString("ComboBox双音码延时时间.Items137"), _
            resources.GetString("ComboBox双音码延时时间.Items138"), _
            resources.GetString("ComboBox双音码延时时间.Items139"), _
            resources.GetString("ComboBox双音码延时时间.Items140"), _
            resources.GetString("ComboBox双音码延时时间.Items141"), _
            resources.GetString("ComboBox双音码延时时间.Items142"), _
            resources.GetString("ComboBox双音码延时时间.Items143"), _
            resources.GetString("ComboBox双音码延时时间.Items144"), _
            resources.GetString("ComboBox双音码延时时间.Items145"), _
            resources.GetString("ComboBox双音码延时时间.Items146"), _
            resources.GetString("ComboBox双音码延时时间.Items147"), _
            resources.GetString("ComboBox双音码延时时间.Items148"), _
            resources.GetString("ComboBox双音码延时时间.Items149"), _
            resources.GetString("ComboBox双音码延时时间.Items150"), _
            resources.GetString("ComboBox双音码延时时间.Items151"), _
            resources.GetString("ComboBox双音码延时时间.Items152"), _
            resources.GetString("ComboBox双音码延时时间.Items153"), _
            resources.GetString("ComboBox双音码延时时间.Items154"), _
            resources.GetString("ComboBox双音码延时时间.Items155"), _
            resources.GetString("ComboBox双音码延时时间.Items156"), _
            resources.GetString("ComboBox双音码延时时间.Items157"), _
            resources.GetString("ComboBox双音码延时时间.Items158"), _
            resources.GetString("ComboBox双音码延时时间.Items159"), _
            resources.GetString("ComboBox双音码延时时间.Items160"), _
            resources.GetString("ComboBox双音码延时时间.Items161"), _
            resources.GetString("ComboBox双音码延时时间.Items162"), _
            resources.GetString("ComboBox双音码延时时间.Items163"), _
            resources.GetString("ComboBox双音码延时时间.Items164"), _
            resources.GetString("ComboBox双音码延时时间.Items165"), _
            resources.GetString("ComboBox双音码延时时间.Items166"), _
            resources.GetString("ComboBox双音码延时时间.Items167"), _
            resources.GetString("ComboBox双音码延时时间.Items168"), _
            resources.GetString("ComboBox双音码延时时间.Items169"), _
            resources.GetString("ComboBox双音码延时时间.Items170"), _
            resources.GetString("ComboBox双音码延时时间.Items171"), _
            resources.GetString("ComboBox双音码延时时间.Items172"), _
            resources.GetString("ComboBox双音码延时时间.Items173"), _
            resources.GetString("ComboBox双音码延时时间.Items174"), _
            resources.GetString("ComboBox双音码延时时间.Items175"), _
            resources.GetString("ComboBox双音码延时时间.Items176"), _
            resources.GetString("ComboBox双音码延时时间.Items177"), _
            resources.GetString("ComboBox双音码延时时间.Items178"), _
            resources.GetString("ComboBox双音码延时时间.Items179"), _
            resources.GetString("ComboBox双音码延时时间.Items180"), _
            resources.GetString("ComboBox双音码延时时间.Items181"), _
            resources.GetString("ComboBox双音码延时时间.Items182"), _
            resources.GetString("ComboBox双音码延时时间.Items183"), _
            resources.GetString("ComboBox双音码延时时间.Items184"), _
            resources.GetString("ComboBox双音码延时时间.Items185"), _
            resources.GetString("ComboBox双音码延时时间.Items186"), _
            resources.GetString("ComboBox双音码延时时间.Items187"), _
            resources.GetString("ComboBox双音码延时时间.Items188"), _
            resources.GetString("ComboBox双音码延时时间.Items189"), _
            resources.GetString("ComboBox双音码延时时间.Items190"), _
            resources.GetString("ComboBox双音码延时时间.Items191"), _
            resources.GetString("ComboBox双音码延时时间.Items192"), _
            resources.GetString("ComboBox双音码延时时间.Items193"), _
            resources.GetString("ComboBox双音码延时时间.Items194"), _
            resources.GetString("ComboBox双音码延时时间.Items195"), _
            resources.GetString("ComboBox双音码延时时间.Items196"), _
            resources.GetString("ComboBox双音码延时时间.Items197"), _
            resources.GetString("ComboBox双音码延时时间.Items198"), _
            resources.GetString("ComboBox双音码延时时间.Items199"), _
            resources.GetString("ComboBox双音码延时时间.Items200"), _
            resources.GetString("ComboBox双音码延时时间.Items201"), _
            resources.GetString("ComboBox双音码延时时间.Items202"), _
            resources.GetString("ComboBox双音码延时时间.Items203"), _
            resources.GetString("ComboBox双音码延时时间.Items204"), _
            resources.GetString("ComboBox双音码延时时间.Items205"), _
            resources.GetString("ComboBox双音码延时时间.Items206"), _
            resources.GetString("ComboBox双音码延时时间.Items207"), _
            resources.GetString("ComboBox双音码延时时间.Items208"), _
            resources.GetString("ComboBox双音码延时时间.Items209"), _
            resources.GetString("ComboBox双音码延时时间.Items210"), _
            resources.GetString("ComboBox双音码延时时间.Items211"), _
            resources.GetString("ComboBox双音码延时时间.Items212"), _
            resources.GetString("ComboBox双音码延时时间.Items213"), _
            resources.GetString("ComboBox双音码延时时间.Items214"), _
            resources.GetString("ComboBox双音码延时时间.Items215"), _
            resources.GetString("ComboBox双音码延时时间.Items216"), _
            resources.GetString("ComboBox双音码延时时间.Items217"), _
            resources.GetString("ComboBox双音码延时时间.Items218"), _
            resources.GetString("ComboBox双音码延时时间.Items219"), _
            resources.GetString("ComboBox双音码延时时间.Items220"), _
            resources.GetString("ComboBox双音码延时时间.Items221"), _
            resources.GetString("ComboBox双音码延时时间.Items222"), _
            resources.GetString("ComboBox双音码延时时间.Items223"), _
            resources.GetString("ComboBox双音码延时时间.Items224"), _
            resources.GetString("ComboBox双音码延时时间.Items225"), _
            resources.GetString("ComboBox双音码延时时间.Items226"), _
            resources.GetString("ComboBox双音码延时时间.Items227"), _
            resources.GetString("ComboBox双音码延时时间.Items228"), _
            resources.GetString("ComboBox双音码延时时间.Items229"), _
            resources.GetString("ComboBox双音码延时时间.Items230"), _
            resources.GetString("ComboBox双音码延时时间.Items231"), _
            resources.GetString("ComboBox双音码延时时间.Items232"), _
            resources.GetString("ComboBox双音码延时时间.Items233"), _
            resources.GetString("ComboBox双音码延时时间.Items234"), _
            resources.GetString("ComboBox双音码延时时间.Items235"), _
            resources.GetString("ComboBox双音码延时时间.Items236"), _
            resources.GetString("ComboBox双音码延时时间.Items237"), _
            resources.GetString("ComboBox双音码延时时间.Items238"), _
            resources.GetString("ComboBox双音码延时时间.Items239"), _
            resources.GetString("ComboBox双音码延时时间.Items240"), _
            resources.GetString("ComboBox双音码延时时间.Items241"), _
            resources.GetString("ComboBox双音码延时时间.Items242"), _
            resources.GetString("ComboBox双音码延时时间.Items243"), _
            resources.GetString("ComboBox双音码延时时间.Items244"), _
            resources.GetString("ComboBox双音码延时时间.Items245"), _
            resources.GetString("ComboBox双音码延时时间.Items246"), _
            resources.GetString("ComboBox双音码延时时间.Items247"), _
            resources.GetString("ComboBox双音码延时时间.Items248"), _
            resources.GetString("ComboBox双音码延时时间.Items249"), _
            resources.GetString("ComboBox双音码延时时间.Items250"), _
            resources.GetString("ComboBox双音码延时时间.Items251"), _
            resources.GetString("ComboBox双音码延时时间.Items252"), _
            resources.GetString("ComboBox双音码延时时间.Items253"), _
            resources.GetString("ComboBox双音码延时时间.Items254"), _
            resources.GetString("ComboBox双音码延时时间.Items255")})


        ' The two 256-entry lists make 512 of this method's 1053 GetString calls for list items,
        ' so they account for about half of the item lookups made while the wait cursor is shown.
        resources.ApplyResources(ComboBox双音码延时时间, "ComboBox双音码延时时间")
        resources.ApplyResources(Label双音码延时时间, "Label双音码延时时间")
        ' Type_Option_Reset selects index 3 of this list's 90 entries.
        ComboBox首位码延时时间.Items.Clear()

        ' The list has 90 entries, Items to Items89, so indexes run from 0 to 89.
        Me.ComboBox首位码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox首位码延时时间.Items"), _
            resources.GetString("ComboBox首位码延时时间.Items1"), _
            resources.GetString("ComboBox首位码延时时间.Items2"), _
            resources.GetString("ComboBox首位码延时时间.Items3"), _
            resources.GetString("ComboBox首位码延时时间.Items4"), _
            resources.GetString("ComboBox首位码延时时间.Items5"), _
            resources.GetString("ComboBox首位码延时时间.Items6"), _
            resources.GetString("ComboBox首位码延时时间.Items7"), _
            resources.GetString("ComboBox首位码延时时间.Items8"), _
            resources.GetString("ComboBox首位码延时时间.Items9"), _
            resources.GetString("ComboBox首位码延时时间.Items10"), _
            resources.GetString("ComboBox首位码延时时间.Items11"), _
            resources.GetString("ComboBox首位码延时时间.Items12"), _
            resources.GetString("ComboBox首位码延时时间.Items13"), _
            resources.GetString("ComboBox首位码延时时间.Items14"), _
            resources.GetString("ComboBox首位码延时时间.Items15"), _
            resources.GetString("ComboBox首位码延时时间.Items16"), _
            resources.GetString("ComboBox首位码延时时间.Items17"), _
            resources.GetString("ComboBox首位码延时时间.Items18"), _
            resources.GetString("ComboBox首位码延时时间.Items19"), _
            resources.GetString("ComboBox首位码延时时间.Items20"), _
            resources.GetString("ComboBox首位码延时时间.Items21"), _
            resources.GetString("ComboBox首位码延时时间.Items22"), _
            resources.GetString("ComboBox首位码延时时间.Items23"), _
            resources.GetString("ComboBox首位码延时时间.Items24"), _
            resources.GetString("ComboBox首位码延时时间.Items25"), _
            resources.GetString("ComboBox首位码延时时间.Items26"), _
            resources.GetString("ComboBox首位码延时时间.Items27"), _
            resources.GetString("ComboBox首位码延时时间.Items28"), _
            resources.GetString("ComboBox首位码延时时间.Items29"), _
            resources.GetString("ComboBox首位码延时时间.Items30"), _
            resources.GetString("ComboBox首位码延时时间.Items31"), _
            resources.GetString("ComboBox首位码延时时间.Items32"), _
            resources.GetString("ComboBox首位码延时时间.Items33"), _
            resources.GetString("ComboBox首位码延时时间.Items34"), _
            resources.GetString("ComboBox首位码延时时间.Items35"), _
            resources.GetString("ComboBox首位码延时时间.Items36"), _
            resources.GetString("ComboBox首位码延时时间.Items37"), _
            resources.GetString("ComboBox首位码延时时间.Items38"), _
            resources.GetString("ComboBox首位码延时时间.Items39"), _
            resources.GetString("ComboBox首位码延时时间.Items40"), _
            resources.GetString("ComboBox首位码延时时间.Items41"), _
            resources.GetString("ComboBox首位码延时时间.Items42"), _
            resources.GetString("ComboBox首位码延时时间.Items43"), _
            resources.GetString("ComboBox首位码延时时间.Items44"), _
            resources.GetString("ComboBox首位码延时时间.Items45"), _
            resources.GetString("ComboBox首位码延时时间.Items46"), _
            resources.GetString("ComboBox首位码延时时间.Items47"), _
            resources.GetString("ComboBox首位码延时时间.Items48"), _
            resources.GetString("ComboBox首位码延时时间.Items49"), _
            resources.GetString("ComboBox首位码延时时间.Items50"), _
            resources.GetString("ComboBox首位码延时时间.Items51"), _
            resources.GetString("ComboBox首位码延时时间.Items52"), _
            resources.GetString("ComboBox首位码延时时间.Items53"), _
            resources.GetString("ComboBox首位码延时时间.Items54"), _
            resources.GetString("ComboBox首位码延时时间.Items55"), _
            resources.GetString("ComboBox首位码延时时间.Items56"), _
            resources.GetString("ComboBox首位码延时时间.Items57"), _
            resources.GetString("ComboBox首位码延时时间.Items58"), _
            resources.GetString("ComboBox首位码延时时间.Items59"), _
            resources.GetString("ComboBox首位码延时时间.Items60"), _
            resources.GetString("ComboBox首位码延时时间.Items61"), _
            resources.GetString("ComboBox首位码延时时间.Items62"), _
            resources.GetString("ComboBox首位码延时时间.Items63"), _
            resources.GetString("ComboBox首位码延时时间.Items64"), _
            resources.GetString("ComboBox首位码延时时间.Items65"), _
            resources.GetString("ComboBox首位码延时时间.Items66"), _
            resources.GetString("ComboBox首位码延时时间.Items67"), _
            resources.GetString("ComboBox首位码延时时间.Items68"), _
            resources.GetString("ComboBox首位码延时时间.Items69"), _
            resources.GetString("ComboBox首位码延时时间.Items70"), _
            resources.GetString("ComboBox首位码延时时间.Items71"), _
            resources.GetString("ComboBox首位码延时时间.Items72"), _
            resources.GetString("ComboBox首位码延时时间.Items73"), _
            resources.GetString("ComboBox首位码延时时间.Items74"), _
            resources.GetString("ComboBox首位码延时时间.Items75"), _
            resources.GetString("ComboBox首位码延时时间.Items76"), _
            resources.GetString("ComboBox首位码延时时间.Items77"), _
            resources.GetString("ComboBox首位码延时时间.Items78"), _
            resources.GetString("ComboBox首位码延时时间.Items79"), _
            resources.GetString("ComboBox首位码延时时间.Items80"), _
            resources.GetString("ComboBox首位码延时时间.Items81"), _
            resources.GetString("ComboBox首位码延时时间.Items82"), _
            resources.GetString("ComboBox首位码延时时间.Items83"), _
            resources.GetString("ComboBox首位码延时时间.Items84"), _
            resources.GetString("ComboBox首位码延时时间.Items85"), _
            resources.GetString("ComboBox首位码延时时间.Items86"), _
            resources.GetString("ComboBox首位码延时时间.Items87"), _
            resources.GetString("ComboBox首位码延时时间.Items88"), _
            resources.GetString("ComboBox首位码延时时间.Items89")})


        ' Like the lists around it, this box is saved by index, so a saved value from 0 to 89
        ' restores the same position here whichever language loaded the texts.
        resources.ApplyResources(ComboBox首位码延时时间, "ComboBox首位码延时时间")
        resources.ApplyResources(Label首位码延时时间, "Label首位码延时时间")
        ComboBox双音码静音时间.Items.Clear()
        ' The list has 256 entries, matching 双音码延时时间, so indexes run from 0 to 255.
        Me.ComboBox双音码静音时间.Items.AddRange(New Object() {resources.GetString("ComboBox双音码静音时间.Items"), _
            resources.GetString("ComboBox双音码静音时间.Items1"), _
            resources.GetString("ComboBox双音码静音时间.Items2"), _
            resources.GetString("ComboBox双音码静音时间.Items3"), _
            resources.GetString("ComboBox双音码静音时间.Items4"), _
            resources.GetString("ComboBox双音码静音时间.Items5"), _
            resources.GetString("ComboBox双音码静音时间.Items6"), _
            resources.GetString("ComboBox双音码静音时间.Items7"), _
            resources.GetString("ComboBox双音码静音时间.Items8"), _
            resources.GetString("ComboBox双音码静音时间.Items9"), _
            resources.GetString("ComboBox双音码静音时间.Items10"), _
            resources.GetString("ComboBox双音码静音时间.Items11"), _
            resources.GetString("ComboBox双音码静音时间.Items12"), _
            resources.GetString("ComboBox双音码静音时间.Items13"), _
            resources.GetString("ComboBox双音码静音时间.Items14"), _
            resources.GetString("ComboBox双音码静音时间.Items15"), _
            resources.GetString("ComboBox双音码静音时间.Items16"), _
            resources.GetString("ComboBox双音码静音时间.Items17"), _
            resources.GetString("ComboBox双音码静音时间.Items18"), _
            resources.GetString("ComboBox双音码静音时间.Items19"), _
            resources.GetString("ComboBox双音码静音时间.Items20"), _
            resources.GetString("ComboBox双音码静音时间.Items21"), _
            resources.GetString("ComboBox双音码静音时间.Items22"), _
            resources.GetString("ComboBox双音码静音时间.Items23"), _
            resources.GetString("ComboBox双音码静音时间.Items24"), _
            resources.GetString("ComboBox双音码静音时间.Items25"), _
            resources.GetString("ComboBox双音码静音时间.Items26"), _
            resources.GetString("ComboBox双音码静音时间.Items27"), _
            resources.GetString("ComboBox双音码静音时间.Items28"), _
            resources.GetString("ComboBox双音码静音时间.Items29"), _
            resources.GetString("ComboBox双音码静音时间.Items30"), _
            resources.GetString("ComboBox双音码静音时间.Items31"), _
            resources.GetString("ComboBox双音码静音时间.Items32"), _
            resources.GetString("ComboBox双音码静音时间.Items33"), _
            resources.GetString("ComboBox双音码静音时间.Items34"), _
            resources.GetString("ComboBox双音码静音时间.Items35"), _
            resources.GetString("ComboBox双音码静音时间.Items36"), _
            resources.GetString("ComboBox双音码静音时间.Items37"), _
            resources.GetString("ComboBox双音码静音时间.Items38"), _
            resources.GetString("ComboBox双音码静音时间.Items39"), _
            resources.GetString("ComboBox双音码静音时间.Items40"), _
            resources.GetString("ComboBox双音码静音时间.Items41"), _
            resources.GetString("ComboBox双音码静音时间.Items42"), _
            resources.GetString("ComboBox双音码静音时间.Items43"), _
            resources.GetString("ComboBox双音码静音时间.Items44"), _
            resources.GetString("ComboBox双音码静音时间.Items45"), _
            resources.GetString("ComboBox双音码静音时间.Items46"), _
            resources.GetString("ComboBox双音码静音时间.Items47"), _
            resources.GetString("ComboBox双音码静音时间.Items48"), _
            resources.GetString("ComboBox双音码静音时间.Items49"), _
            resources.GetString("ComboBox双音码静音时间.Items50"), _
            resources.GetString("ComboBox双音码静音时间.Items51"), _
            resources.GetString("ComboBox双音码静音时间.Items52"), _
            resources.GetString("ComboBox双音码静音时间.Items53"), _
            resources.GetString("ComboBox双音码静音时间.Items54"), _
            resources.GetString("ComboBox双音码静音时间.Items55"), _
            resources.GetString("ComboBox双音码静音时间.Items56"), _
            resources.GetString("ComboBox双音码静音时间.Items57"), _
            resources.GetString("ComboBox双音码静音时间.Items58"), _
            resources.GetString("ComboBox双音码静音时间.Items59"), _
            resources.GetString("ComboBox双音码静音时间.Items60"), _
            resources.GetString("ComboBox双音码静音时间.Items61"), _
            resources.GetString("ComboBox双音码静音时间.Items62"), _
            resources.GetString("ComboBox双音码静音时间.Items63"), _
            resources.GetString("ComboBox双音码静音时间.Items64"), _
            resources.GetString("ComboBox双音码静音时间.Items65"), _
            resources.GetString("ComboBox双音码静音时间.Items66"), _
            resources.GetString("ComboBox双音码静音时间.Items67"), _
            resources.GetString("ComboBox双音码静音时间.Items68"), _
            resources.GetString("ComboBox双音码静音时间.Items69"), _
            resources.GetString("ComboBox双音码静音时间.Items70"), _
            resources.GetString("ComboBox双音码静音时间.Items71"), _
            resources.GetString("ComboBox双音码静音时间.Items72"), _
            resources.GetString("ComboBox双音码静音时间.Items73"), _
            resources.GetString("ComboBox双音码静音时间.Items74"), _
            resources.GetString("ComboBox双音码静音时间.Items75"), _
            resources.GetString("ComboBox双音码静音时间.Items76"), _
            resources.GetString("ComboBox双音码静音时间.Items77"), _
            resources.GetString("ComboBox双音码静音时间.Items78"), _
            resources.GetString("ComboBox双音码静音时间.Items79"), _
            resources.GetString("ComboBox双音码静音时间.Items80"), _
            resources.GetString("ComboBox双音码静音时间.Items81"), _
            resources.GetString("ComboBox双音码静音时间.Items82"), _
            resources.GetString("ComboBox双音码静音时间.Items83"), _
            resources.GetString("ComboBox双音码静音时间.Items84"), _
            resources.GetString("ComboBox双音码静音时间.Items85"), _
            resources.GetString("ComboBox双音码静音时间.Items86"), _
            resources.GetString("ComboBox双音码静音时间.Items87"), _
            resources.GetString("ComboBox双音码静音时间.Items88"), _
            resources.GetString("ComboBox双音码静音时间.Items89"), _
            resources.GetString("ComboBox双音码静音时间.Items90"), _
            resources.GetString("ComboBox双音码静音时间.Items91"), _
            resources.GetString("ComboBox双音码静音时间.Items92"), _
            resources.GetString("ComboBox双音码静音时间.Items93"), _
            resources.GetString("ComboBox双音码静音时间.Items94"), _
            resources.GetString("ComboBox双音码静音时间.Items95"), _
            resources.GetString("ComboBox双音码静音时间.Items96"), _
            resources.GetString("ComboBox双音码静音时间.Items97"), _
            resources.GetString("ComboBox双音码静音时间.Items98"), _
            resources.GetString("ComboBox双音码静音时间.Items99"), _
            resources.GetString("ComboBox双音码静音时间.Items100"), _
            resources.GetString("ComboBox双音码静音时间.Items101"), _
            resources.GetString("ComboBox双音码静音时间.Items102"), _
            resources.GetString("ComboBox双音码静音时间.Items103"), _
            resources.GetString("ComboBox双音码静音时间.Items104"), _
            resources.GetString("ComboBox双音码静音时间.Items105"), _
            resources.GetString("ComboBox双音码静音时间.Items106"), _
            resources.GetString("ComboBox双音码静音时间.Items107"), _
            resources.GetString("ComboBox双音码静音时间.Items108"), _
            resources.GetString("ComboBox双音码静音时间.Items109"), _
            resources.GetString("ComboBox双音码静音时间.Items110"), _
            resources.GetString("ComboBox双音码静音时间.Items111"), _
            resources.GetString("ComboBox双音码静音时间.Items112"), _
            resources.GetString("ComboBox双音码静音时间.Items113"), _
            resources.GetString("ComboBox双音码静音时间.Items114"), _
            resources.GetString("ComboBox双音码静音时间.Items115"), _
            resources.GetString("ComboBox双音码静音时间.Items116"), _
            resources.GetString("ComboBox双音码静音时间.Items117"), _
            resources.GetString("ComboBox双音码静音时间.Items118"), _
            resources.GetString("ComboBox双音码静音时间.Items119"), _
            resources.GetString("ComboBox双音码静音时间.Items120"), _
            resources.GetString("ComboBox双音码静音时间.Items121"), _
            resources.GetString("ComboBox双音码静音时间.Items122"), _
            resources.GetString("ComboBox双音码静音时间.Items123"), _
            resources.GetString("ComboBox双音码静音时间.Items124"), _
            resources.GetString("ComboBox双音码静音时间.Items125"), _
            resources.GetString("ComboBox双音码静音时间.Items126"), _
            resources.GetString("ComboBox双音码静音时间.Items127"), _
            resources.GetString("ComboBox双音码静音时间.Items128"), _
            resources.GetString("ComboBox双音码静音时间.Items129"), _
            resources.GetString("ComboBox双音码静音时间.Items130"), _
            resources.GetString("ComboBox双音码静音时间.Items131"), _
            resources.GetString("ComboBox双音码静音时间.Items132"), _
            resources.GetString("ComboBox双音码静音时间.Items133"), _
            resources.GetString("ComboBox双音码静音时间.Items134"), _
            resources.GetString("ComboBox双音码静音时间.Items135"), _
            resources.GetString("ComboBox双音码静音时间.Items136"), _
            resources.GetString("ComboBox双音码静音时间.Items137"), _
            resources.GetString("ComboBox双音码静音时间.Items138"), _
            resources.GetString("ComboBox双音码静音时间.Items139"), _
            resources.GetString("ComboBox双音码静音时间.Items140"), _
            resources.GetString("ComboBox双音码静音时间.Items141"), _
            resources.GetString("ComboBox双音码静音时间.Items142"), _
            resources.GetString("ComboBox双音码静音时间.Items143"), _
            resources.GetString("ComboBox双音码静音时间.Items144"), _
            resources.GetString("ComboBox双音码静音时间.Items145"), _
            resources.GetString("ComboBox双音码静音时间.Items146"), _
            resources.GetString("ComboBox双音码静音时间.Items147"), _
            resources.GetString("ComboBox双音码静音时间.Items148"), _
            resources.GetString("ComboBox双音码静音时间.Items149"), _
            resources.GetString("ComboBox双音码静音时间.Items150"), _
            resources.GetString("ComboBox双音码静音时间.Items151"), _
            resources.GetString("ComboBox双音码静音时间.Items152"), _
            resources.GetString("ComboBox双音码静音时间.Items153"), _
            resources.GetString("ComboBox双音码静音时间.Items154"), _
            resources.GetString("ComboBox双音码静音时间.Items155"), _
            resources.GetString("ComboBox双音码静音时间.Items156"), _
            resources.GetString("ComboBox双音码静音时间.Items157"), _
            resources.GetString("ComboBox双音码静音时间.Items158"), _
            resources.GetString("ComboBox双音码静音时间.Items159"), _
            resources.GetString("ComboBox双音码静音时间.Items160"), _
            resources.GetString("ComboBox双音码静音时间.Items161"), _
            resources.GetString("ComboBox双音码静音时间.Items162"), _
            resources.GetString("ComboBox双音码静音时间.Items163"), _
            resources.GetString("ComboBox双音码静音时间.Items164"), _
            resources.GetString("ComboBox双音码静音时间.Items165"), _
            resources.GetString("ComboBox双音码静音时间.Items166"), _
            resources.GetString("ComboBox双音码静音时间.Items167"), _
            resources.GetString("ComboBox双音码静音时间.Items168"), _
            resources.GetString("ComboBox双音码静音时间.Items169"), _
            resources.GetString("ComboBox双音码静音时间.Items170"), _
            resources.GetString("ComboBox双音码静音时间.Items171"), _
            resources.GetString("ComboBox双音码静音时间.Items172"), _
            resources.GetString("ComboBox双音码静音时间.Items173"), _
            resources.GetString("ComboBox双音码静音时间.Items174"), _
            resources.GetString("ComboBox双音码静音时间.Items175"), _
            resources.GetString("ComboBox双音码静音时间.Items176"), _
            resources.GetString("ComboBox双音码静音时间.Items177"), _
            resources.GetString("ComboBox双音码静音时间.Items178"), _
            resources.GetString("ComboBox双音码静音时间.Items179"), _
            resources.GetString("ComboBox双音码静音时间.Items180"), _
            resources.GetString("ComboBox双音码静音时间.Items181"), _
            resources.GetString("ComboBox双音码静音时间.Items182"), _
            resources.GetString("ComboBox双音码静音时间.Items183"), _
            resources.GetString("ComboBox双音码静音时间.Items184"), _
            resources.GetString("ComboBox双音码静音时间.Items185"), _
            resources.GetString("ComboBox双音码静音时间.Items186"), _
            resources.GetString("ComboBox双音码静音时间.Items187"), _
            resources.GetString("ComboBox双音码静音时间.Items188"), _
            resources.GetString("ComboBox双音码静音时间.Items189"), _
            resources.GetString("ComboBox双音码静音时间.Items190"), _
            resources.GetString("ComboBox双音码静音时间.Items191"), _
            resources.GetString("ComboBox双音码静音时间.Items192"), _
            resources.GetString("ComboBox双音码静音时间.Items193"), _
            resources.GetString("ComboBox双音码静音时间.Items194"), _
            resources.GetString("ComboBox双音码静音时间.Items195"), _
            resources.GetString("ComboBox双音码静音时间.Items196"), _
            resources.GetString("ComboBox双音码静音时间.Items197"), _
            resources.GetString("ComboBox双音码静音时间.Items198"), _
            resources.GetString("ComboBox双音码静音时间.Items199"), _
            resources.GetString("ComboBox双音码静音时间.Items200"), _
            resources.GetString("ComboBox双音码静音时间.Items201"), _
            resources.GetString("ComboBox双音码静音时间.Items202"), _
            resources.GetString("ComboBox双音码静音时间.Items203"), _
            resources.GetString("ComboBox双音码静音时间.Items204"), _
            resources.GetString("ComboBox双音码静音时间.Items205"), _
            resources.GetString("ComboBox双音码静音时间.Items206"), _
            resources.GetString("ComboBox双音码静音时间.Items207"), _
            resources.GetString("ComboBox双音码静音时间.Items208"), _
            resources.GetString("ComboBox双音码静音时间.Items209"), _
            resources.GetString("ComboBox双音码静音时间.Items210"), _
            resources.GetString("ComboBox双音码静音时间.Items211"), _
            resources.GetString("ComboBox双音码静音时间.Items212"), _
            resources.GetString("ComboBox双音码静音时间.Items213"), _
            resources.GetString("ComboBox双音码静音时间.Items214"), _
            resources.GetString("ComboBox双音码静音时间.Items215"), _
            resources.GetString("ComboBox双音码静音时间.Items216"), _
            resources.GetString("ComboBox双音码静音时间.Items217"), _
            resources.GetString("ComboBox双音码静音时间.Items218"), _
            resources.GetString("ComboBox双音码静音时间.Items219"), _
            resources.GetString("ComboBox双音码静音时间.Items220"), _
            resources.GetString("ComboBox双音码静音时间.Items221"), _
            resources.GetString("ComboBox双音码静音时间.Items222"), _
            resources.GetString("ComboBox双音码静音时间.Items223"), _
            resources.GetString("ComboBox双音码静音时间.Items224"), _
            resources.GetString("ComboBox双音码静音时间.Items225"), _
            resources.GetString("ComboBox双音码静音时间.Items226"), _
            resources.GetString("ComboBox双音码静音时间.Items227"), _
            resources.GetString("ComboBox双音码静音时间.Items228"), _
            resources.GetString("ComboBox双音码静音时间.Items229"), _
            resources.GetString("ComboBox双音码静音时间.Items230"), _
            resources.GetString("ComboBox双音码静音时间.Items231"), _
            resources.GetString("ComboBox双音码静音时间.Items232"), _
            resources.GetString("ComboBox双音码静音时间.Items233"), _
            resources.GetString("ComboBox双音码静音时间.Items234"), _
            resources.GetString("ComboBox双音码静音时间.Items235"), _
            resources.GetString("ComboBox双音码静音时间.Items236"), _
            resources.GetString("ComboBox双音码静音时间.Items237"), _
            resources.GetString("ComboBox双音码静音时间.Items238"), _
            resources.GetString("ComboBox双音码静音时间.Items239"), _
            resources.GetString("ComboBox双音码静音时间.Items240"), _
            resources.GetString("ComboBox双音码静音时间.Items241"), _
            resources.GetString("ComboBox双音码静音时间.Items242"), _
            resources.GetString("ComboBox双音码静音时间.Items243"), _
            resources.GetString("ComboBox双音码静音时间.Items244"), _
            resources.GetString("ComboBox双音码静音时间.Items245"), _
            resources.GetString("ComboBox双音码静音时间.Items246"), _
            resources.GetString("ComboBox双音码静音时间.Items247"), _
            resources.GetString("ComboBox双音码静音时间.Items248"), _
            resources.GetString("ComboBox双音码静音时间.Items249"), _
            resources.GetString("ComboBox双音码静音时间.Items250"), _
            resources.GetString("ComboBox双音码静音时间.Items251"), _
            resources.GetString("ComboBox双音码静音时间.Items252"), _
            resources.GetString("ComboBox双音码静音时间.Items253"), _
            resources.GetString("ComboBox双音码静音时间.Items254"), _
            resources.GetString("ComboBox双音码静音时间.Items255")})

        ' Both 双音码 lists are saved by index. A saved value from 0 to 255 reads back into the same
        ' position, -1 (written when nothing is selected) reads back as no selection, and 256 or
        ' more makes ReadLine_Text throw because SelectedIndex cannot point past the last entry.
        resources.ApplyResources(ComboBox双音码静音时间, "ComboBox双音码静音时间")
        resources.ApplyResources(Label双音码静音时间, "Label双音码静音时间")
        ' GroupBox2 is one of the boxes GroupBox_Paint draws, so its title appears through that
        ' handler rather than the group box's own painting.
        resources.ApplyResources(GroupBox2, "GroupBox2")


        ' Type_Option_Reset selects index 0 in this list and in 主信道, 双监控信道 and 优先信道, so each needs
        ' only its first entry for the reset to succeed.
        ComboBox扫描指定信道.Items.Clear()
        ' The list has 32 entries, indexes 0 to 31. 双监控信道 and 主信道 below have the same count, while
        ' 优先信道 has 17 and 指定信道报警 has 33.
        Me.ComboBox扫描指定信道.Items.AddRange(New Object() {resources.GetString("ComboBox扫描指定信道.Items"), _
            resources.GetString("ComboBox扫描指定信道.Items1"), _
            resources.GetString("ComboBox扫描指定信道.Items2"), _
            resources.GetString("ComboBox扫描指定信道.Items3"), _
            resources.GetString("ComboBox扫描指定信道.Items4"), _
            resources.GetString("ComboBox扫描指定信道.Items5"), _
            resources.GetString("ComboBox扫描指定信道.Items6"), _
            resources.GetString("ComboBox扫描指定信道.Items7"), _
            resources.GetString("ComboBox扫描指定信道.Items8"), _
            resources.GetString("ComboBox扫描指定信道.Items9"), _
            resources.GetString("ComboBox扫描指定信道.Items10"), _
            resources.GetString("ComboBox扫描指定信道.Items11"), _
            resources.GetString("ComboBox扫描指定信道.Items12"), _
            resources.GetString("ComboBox扫描指定信道.Items13"), _
            resources.GetString("ComboBox扫描指定信道.Items14"), _
            resources.GetString("ComboBox扫描指定信道.Items15"), _
            resources.GetString("ComboBox扫描指定信道.Items16"), _
            resources.GetString("ComboBox扫描指定信道.Items17"), _
            resources.GetString("ComboBox扫描指定信道.Items18"), _
            resources.GetString("ComboBox扫描指定信道.Items19"), _
            resources.GetString("ComboBox扫描指定信道.Items20"), _
            resources.GetString("ComboBox扫描指定信道.Items21"), _
            resources.GetString("ComboBox扫描指定信道.Items22"), _
            resources.GetString("ComboBox扫描指定信道.Items23"), _
            resources.GetString("ComboBox扫描指定信道.Items24"), _
            resources.GetString("ComboBox扫描指定信道.Items25"), _
            resources.GetString("ComboBox扫描指定信道.Items26"), _
            resources.GetString("ComboBox扫描指定信道.Items27"), _
            resources.GetString("ComboBox扫描指定信道.Items28"), _
            resources.GetString("ComboBox扫描指定信道.Items29"), _
            resources.GetString("ComboBox扫描指定信道.Items30"), _
            resources.GetString("ComboBox扫描指定信道.Items31")})
        resources.ApplyResources(ComboBox扫描指定信道, "ComboBox扫描指定信道")
        resources.ApplyResources(Label扫描指定信道, "Label扫描指定信道")
        ' Type_Option_Reset selects index 2 of these five entries.
        ComboBox扫描回复信道模式.Items.Clear()
        ' The list has 5 entries, indexes 0 to 4.
        Me.ComboBox扫描回复信道模式.Items.AddRange(New Object() {resources.GetString("ComboBox扫描回复信道模式.Items"), _
                                                                  resources.GetString("ComboBox扫描回复信道模式.Items1"), _
                                                                  resources.GetString("ComboBox扫描回复信道模式.Items2"), _
                                                                  resources.GetString("ComboBox扫描回复信道模式.Items3"), _
                                                                  resources.GetString("ComboBox扫描回复信道模式.Items4")})
        resources.ApplyResources(ComboBox扫描回复信道模式, "ComboBox扫描回复信道模式")
        resources.ApplyResources(Label双监控信道, "Label双监控信道")
        ' 双监控信道 has the same 32 keys as 扫描指定信道, Items to Items31, and is saved and restored by
        ' index like it.
        ComboBox双监控信道.Items.Clear()
        Me.ComboBox双监控信道.Items.AddRange(New Object() {resources.GetString("ComboBox双监控信道.Items"), _
            resources.GetString("ComboBox双监控信道.Items1"), _
            resources.GetString("ComboBox双监控信道.Items2"), _
            resources.GetString("ComboBox双监控信道.Items3"), _
            resources.GetString("ComboBox双监控信道.Items4"), _
            resources.GetString("ComboBox双监控信道.Items5"), _
            resources.GetString("ComboBox双监控信道.Items6"), _
            resources.GetString("ComboBox双监控信道.Items7"), _
            resources.GetString("ComboBox双监控信道.Items8"), _
            resources.GetString("ComboBox双监控信道.Items9"), _
            resources.GetString("ComboBox双监控信道.Items10"), _
            resources.GetString("ComboBox双监控信道.Items11"), _
            resources.GetString("ComboBox双监控信道.Items12"), _
            resources.GetString("ComboBox双监控信道.Items13"), _
            resources.GetString("ComboBox双监控信道.Items14"), _
            resources.GetString("ComboBox双监控信道.Items15"), _
            resources.GetString("ComboBox双监控信道.Items16"), _
            resources.GetString("ComboBox双监控信道.Items17"), _
            resources.GetString("ComboBox双监控信道.Items18"), _
            resources.GetString("ComboBox双监控信道.Items19"), _
            resources.GetString("ComboBox双监控信道.Items20"), _
            resources.GetString("ComboBox双监控信道.Items21"), _
            resources.GetString("ComboBox双监控信道.Items22"), _
            resources.GetString("ComboBox双监控信道.Items23"), _
            resources.GetString("ComboBox双监控信道.Items24"), _
            resources.GetString("ComboBox双监控信道.Items25"), _
            resources.GetString("ComboBox双监控信道.Items26"), _
            resources.GetString("ComboBox双监控信道.Items27"), _
            resources.GetString("ComboBox双监控信道.Items28"), _
            resources.GetString("ComboBox双监控信道.Items29"), _
            resources.GetString("ComboBox双监控信道.Items30"), _
            resources.GetString("ComboBox双监控信道.Items31")})

        resources.ApplyResources(ComboBox双监控信道, "ComboBox双监控信道")

        ' 主信道 follows the same 32-key pattern, and its index is saved and restored the same way.
        ComboBox主信道.Items.Clear()

        Me.ComboBox主信道.Items.AddRange(New Object() {resources.GetString("ComboBox主信道.Items"), _
            resources.GetString("ComboBox主信道.Items1"), _
            resources.GetString("ComboBox主信道.Items2"), _
            resources.GetString("ComboBox主信道.Items3"), _
            resources.GetString("ComboBox主信道.Items4"), _
            resources.GetString("ComboBox主信道.Items5"), _
            resources.GetString("ComboBox主信道.Items6"), _
            resources.GetString("ComboBox主信道.Items7"), _
            resources.GetString("ComboBox主信道.Items8"), _
            resources.GetString("ComboBox主信道.Items9"), _
            resources.GetString("ComboBox主信道.Items10"), _
            resources.GetString("ComboBox主信道.Items11"), _
            resources.GetString("ComboBox主信道.Items12"), _
            resources.GetString("ComboBox主信道.Items13"), _
            resources.GetString("ComboBox主信道.Items14"), _
            resources.GetString("ComboBox主信道.Items15"), _
            resources.GetString("ComboBox主信道.Items16"), _
            resources.GetString("ComboBox主信道.Items17"), _
            resources.GetString("ComboBox主信道.Items18"), _
            resources.GetString("ComboBox主信道.Items19"), _
            resources.GetString("ComboBox主信道.Items20"), _
            resources.GetString("ComboBox主信道.Items21"), _
            resources.GetString("ComboBox主信道.Items22"), _
            resources.GetString("ComboBox主信道.Items23"), _
            resources.GetString("ComboBox主信道.Items24"), _
            resources.GetString("ComboBox主信道.Items25"), _
            resources.GetString("ComboBox主信道.Items26"), _
            resources.GetString("ComboBox主信道.Items27"), _
            resources.GetString("ComboBox主信道.Items28"), _
            resources.GetString("ComboBox主信道.Items29"), _
            resources.GetString("ComboBox主信道.Items30"), _
            resources.GetString("ComboBox主信道.Items31")})

        resources.ApplyResources(ComboBox主信道, "ComboBox主信道")

        resources.ApplyResources(Label主信道, "Label主信道")
        ' CheckBox扫描 is cleared by Type_Option_Reset and saved as True or False, so only its
        ' caption comes from here.
        resources.ApplyResources(CheckBox扫描, "CheckBox扫描")
        resources.ApplyResources(Label扫描回复信道模式, "Label扫描回复信道模式")
        ' Type_Option_Reset selects index 0 of these 17 entries.
        ComboBox优先信道.Items.Clear()
        ' The list has 17 entries, indexes 0 to 16.
        Me.ComboBox优先信道.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道.Items"), _
            resources.GetString("ComboBox优先信道.Items1"), _
            resources.GetString("ComboBox优先信道.Items2"), _
            resources.GetString("ComboBox优先信道.Items3"), _
            resources.GetString("ComboBox优先信道.Items4"), _
            resources.GetString("ComboBox优先信道.Items5"), _
            resources.GetString("ComboBox优先信道.Items6"), _
            resources.GetString("ComboBox优先信道.Items7"), _
            resources.GetString("ComboBox优先信道.Items8"), _
            resources.GetString("ComboBox优先信道.Items9"), _
            resources.GetString("ComboBox优先信道.Items10"), _
            resources.GetString("ComboBox优先信道.Items11"), _
            resources.GetString("ComboBox优先信道.Items12"), _
            resources.GetString("ComboBox优先信道.Items13"), _
            resources.GetString("ComboBox优先信道.Items14"), _
            resources.GetString("ComboBox优先信道.Items15"), _
            resources.GetString("ComboBox优先信道.Items16")})
        resources.ApplyResources(ComboBox优先信道, "ComboBox优先信道")
        resources.ApplyResources(Label优先信道, "Label优先信道")
        ' GroupBox1 is drawn by GroupBox_Paint like GroupBox2, so the Text set here is what that
        ' handler measures and paints.
        resources.ApplyResources(GroupBox1, "GroupBox1")
        ' ComboBox机型 only gets its resource properties here. Its item list is not rebuilt, so
        ' whatever items it holds keep their current text.
        resources.ApplyResources(ComboBox机型, "ComboBox机型")
        ' Because ComboBox机型 keeps its items, the index 0 that Form1_Load gives it before this
        ' method runs is still selected afterwards. It is also absent from 选项控件, so files neither
        ' save nor restore it.
        resources.ApplyResources(Label1机型, "Label1机型")
        ' Type_Option_Reset selects index 0 of these 33 entries.
        ComboBox指定信道报警.Items.Clear()
        ' The list has 33 entries, indexes 0 to 32, one more than the 32-entry channel lists
        ' above.
        Me.ComboBox指定信道报警.Items.AddRange(New Object() {resources.GetString("ComboBox指定信道报警.Items"), _
            resources.GetString("ComboBox指定信道报警.Items1"), _
            resources.GetString("ComboBox指定信道报警.Items2"), _
            resources.GetString("ComboBox指定信道报警.Items3"), _
            resources.GetString("ComboBox指定信道报警.Items4"), _
            resources.GetString("ComboBox指定信道报警.Items5"), _
            resources.GetString("ComboBox指定信道报警.Items6"), _
            resources.GetString("ComboBox指定信道报警.Items7"), _
            resources.GetString("ComboBox指定信道报警.Items8"), _
            resources.GetString("ComboBox指定信道报警.Items9"), _
            resources.GetString("ComboBox指定信道报警.Items10"), _
            resources.GetString("ComboBox指定信道报警.Items11"), _
            resources.GetString("ComboBox指定信道报警.Items12"), _
            resources.GetString("ComboBox指定信道报警.Items13"), _
            resources.GetString("ComboBox指定信道报警.Items14"), _
            resources.GetString("ComboBox指定信道报警.Items15"), _
            resources.GetString("ComboBox指定信道报警.Items16"), _
            resources.GetString("ComboBox指定信道报警.Items17"), _
            resources.GetString("ComboBox指定信道报警.Items18"), _
            resources.GetString("ComboBox指定信道报警.Items19"), _
            resources.GetString("ComboBox指定信道报警.Items20"), _
            resources.GetString("ComboBox指定信道报警.Items21"), _
            resources.GetString("ComboBox指定信道报警.Items22"), _
            resources.GetString("ComboBox指定信道报警.Items23"), _
            resources.GetString("ComboBox指定信道报警.Items24"), _
            resources.GetString("ComboBox指定信道报警.Items25"), _
            resources.GetString("ComboBox指定信道报警.Items26"), _
            resources.GetString("ComboBox指定信道报警.Items27"), _
            resources.GetString("ComboBox指定信道报警.Items28"), _
            resources.GetString("ComboBox指定信道报警.Items29"), _
            resources.GetString("ComboBox指定信道报警.Items30"), _
            resources.GetString("ComboBox指定信道报警.Items31"), _
            resources.GetString("ComboBox指定信道报警.Items32")})
        resources.ApplyResources(ComboBox指定信道报警, "ComboBox指定信道报警")
        ' Type_Option_Reset checks CheckBox按键音 and CheckBox省电 and clears CheckBox拒绝紧急报警 and
        ' CheckBox报警并发PTTID. The checked states are saved as True or False and do not depend on
        ' language; these calls are for their captions.
        resources.ApplyResources(CheckBox按键音, "CheckBox按键音")
        resources.ApplyResources(CheckBox报警并发PTTID, "CheckBox报警并发PTTID")
        resources.ApplyResources(Label指定信道报警, "Label指定信道报警")
        resources.ApplyResources(CheckBox拒绝紧急报警, "CheckBox拒绝紧急报警")
        ' ComboBox单独工作时间表 is the one option list that WriteLine_Text saves by its text instead of
        ' its index. ReadLine_Text sets Text back, which finds an item again only if the saved
        ' text equals one of the entries loaded here, so a text saved under one language matches
        ' an entry under another only when both cultures spell it the same.
        ComboBox单独工作时间表.Items.Clear()
        ' The list has 120 entries, Items to Items119, so indexes run from 0 to 119.
        Me.ComboBox单独工作时间表.Items.AddRange(New Object() {resources.GetString("ComboBox单独工作时间表.Items"), _
            resources.GetString("ComboBox单独工作时间表.Items1"), _
            resources.GetString("ComboBox单独工作时间表.Items2"), _
            resources.GetString("ComboBox单独工作时间表.Items3"), _
            resources.GetString("ComboBox单独工作时间表.Items4"), _
            resources.GetString("ComboBox单独工作时间表.Items5"), _
            resources.GetString("ComboBox单独工作时间表.Items6"), _
            resources.GetString("ComboBox单独工作时间表.Items7"), _
            resources.GetString("ComboBox单独工作时间表.Items8"), _
            resources.GetString("ComboBox单独工作时间表.Items9"), _
            resources.GetString("ComboBox单独工作时间表.Items10"), _
            resources.GetString("ComboBox单独工作时间表.Items11"), _
            resources.GetString("ComboBox单独工作时间表.Items12"), _
            resources.GetString("ComboBox单独工作时间表.Items13"), _
            resources.GetString("ComboBox单独工作时间表.Items14"), _
            resources.GetString("ComboBox单独工作时间表.Items15"), _
            resources.GetString("ComboBox单独工作时间表.Items16"), _
            resources.GetString("ComboBox单独工作时间表.Items17"), _
            resources.GetString("ComboBox单独工作时间表.Items18"), _
            resources.GetString("ComboBox单独工作时间表.Items19"), _
            resources.GetString("ComboBox单独工作时间表.Items20"), _
            resources.GetString("ComboBox单独工作时间表.Items21"), _
            resources.GetString("ComboBox单独工作时间表.Items22"), _
            resources.GetString("ComboBox单独工作时间表.Items23"), _
            resources.GetString("ComboBox单独工作时间表.Items24"), _
            resources.GetString("ComboBox单独工作时间表.Items25"), _
            resources.GetString("ComboBox单独工作时间表.Items26"), _
            resources.GetString("ComboBox单独工作时间表.Items27"), _
            resources.GetString("ComboBox单独工作时间表.Items28"), _
            resources.GetString("ComboBox单独工作时间表.Items29"), _
            resources.GetString("ComboBox单独工作时间表.Items30"), _
            resources.GetString("ComboBox单独工作时间表.Items31"), _
            resources.GetString("ComboBox单独工作时间表.Items32"), _
            resources.GetString("ComboBox单独工作时间表.Items33"), _
            resources.GetString("ComboBox单独工作时间表.Items34"), _
            resources.GetString("ComboBox单独工作时间表.Items35"), _
            resources.GetString("ComboBox单独工作时间表.Items36"), _
            resources.GetString("ComboBox单独工作时间表.Items37"), _
            resources.GetString("ComboBox单独工作时间表.Items38"), _
            resources.GetString("ComboBox单独工作时间表.Items39"), _
            resources.GetString("ComboBox单独工作时间表.Items40"), _
            resources.GetString("ComboBox单独工作时间表.Items41"), _
            resources.GetString("ComboBox单独工作时间表.Items42"), _
            resources.GetString("ComboBox单独工作时间表.Items43"), _
            resources.GetString("ComboBox单独工作时间表.Items44"), _
            resources.GetString("ComboBox单独工作时间表.Items45"), _
            resources.GetString("ComboBox单独工作时间表.Items46"), _
            resources.GetString("ComboBox单独工作时间表.Items47"), _
            resources.GetString("ComboBox单独工作时间表.Items48"), _
            resources.GetString("ComboBox单独工作时间表.Items49"), _
            resources.GetString("ComboBox单独工作时间表.Items50"), _
            resources.GetString("ComboBox单独工作时间表.Items51"), _
            resources.GetString("ComboBox单独工作时间表.Items52"), _
            resources.GetString("ComboBox单独工作时间表.Items53"), _
            resources.GetString("ComboBox单独工作时间表.Items54"), _
            resources.GetString("ComboBox单独工作时间表.Items55"), _
            resources.GetString("ComboBox单独工作时间表.Items56"), _
            resources.GetString("ComboBox单独工作时间表.Items57"), _
            resources.GetString("ComboBox单独工作时间表.Items58"), _
            resources.GetString("ComboBox单独工作时间表.Items59"), _
            resources.GetString("ComboBox单独工作时间表.Items60"), _
            resources.GetString("ComboBox单独工作时间表.Items61"), _
            resources.GetString("ComboBox单独工作时间表.Items62"), _
            resources.GetString("ComboBox单独工作时间表.Items63"), _
            resources.GetString("ComboBox单独工作时间表.Items64"), _
            resources.GetString("ComboBox单独工作时间表.Items65"), _
            resources.GetString("ComboBox单独工作时间表.Items66"), _
            resources.GetString("ComboBox单独工作时间表.Items67"), _
            resources.GetString("ComboBox单独工作时间表.Items68"), _
            resources.GetString("ComboBox单独工作时间表.Items69"), _
            resources.GetString("ComboBox单独工作时间表.Items70"), _
            resources.GetString("ComboBox单独工作时间表.Items71"), _
            resources.GetString("ComboBox单独工作时间表.Items72"), _
            resources.GetString("ComboBox单独工作时间表.Items73"), _
            resources.GetString("ComboBox单独工作时间表.Items74"), _
            resources.GetString("ComboBox单独工作时间表.Items75"), _
            resources.GetString("ComboBox单独工作时间表.Items76"), _
            resources.GetString("ComboBox单独工作时间表.Items77"), _
            resources.GetString("ComboBox单独工作时间表.Items78"), _
            resources.GetString("ComboBox单独工作时间表.Items79"), _
            resources.GetString("ComboBox单独工作时间表.Items80"), _
            resources.GetString("ComboBox单独工作时间表.Items81"), _
            resources.GetString("ComboBox单独工作时间表.Items82"), _
            resources.GetString("ComboBox单独工作时间表.Items83"), _
            resources.GetString("ComboBox单独工作时间表.Items84"), _
            resources.GetString("ComboBox单独工作时间表.Items85"), _
            resources.GetString("ComboBox单独工作时间表.Items86"), _
            resources.GetString("ComboBox单独工作时间表.Items87"), _
            resources.GetString("ComboBox单独工作时间表.Items88"), _
            resources.GetString("ComboBox单独工作时间表.Items89"), _
            resources.GetString("ComboBox单独工作时间表.Items90"), _
            resources.GetString("ComboBox单独工作时间表.Items91"), _
            resources.GetString("ComboBox单独工作时间表.Items92"), _
            resources.GetString("ComboBox单独工作时间表.Items93"), _
            resources.GetString("ComboBox单独工作时间表.Items94"), _
            resources.GetString("ComboBox单独工作时间表.Items95"), _
            resources.GetString("ComboBox单独工作时间表.Items96"), _
            resources.GetString("ComboBox单独工作时间表.Items97"), _
            resources.GetString("ComboBox单独工作时间表.Items98"), _
            resources.GetString("ComboBox单独工作时间表.Items99"), _
            resources.GetString("ComboBox单独工作时间表.Items100"), _
            resources.GetString("ComboBox单独工作时间表.Items101"), _
            resources.GetString("ComboBox单独工作时间表.Items102"), _
            resources.GetString("ComboBox单独工作时间表.Items103"), _
            resources.GetString("ComboBox单独工作时间表.Items104"), _
            resources.GetString("ComboBox单独工作时间表.Items105"), _
            resources.GetString("ComboBox单独工作时间表.Items106"), _
            resources.GetString("ComboBox单独工作时间表.Items107"), _
            resources.GetString("ComboBox单独工作时间表.Items108"), _
            resources.GetString("ComboBox单独工作时间表.Items109"), _
            resources.GetString("ComboBox单独工作时间表.Items110"), _
            resources.GetString("ComboBox单独工作时间表.Items111"), _
            resources.GetString("ComboBox单独工作时间表.Items112"), _
            resources.GetString("ComboBox单独工作时间表.Items113"), _
            resources.GetString("ComboBox单独工作时间表.Items114"), _
            resources.GetString("ComboBox单独工作时间表.Items115"), _
            resources.GetString("ComboBox单独工作时间表.Items116"), _
            resources.GetString("ComboBox单独工作时间表.Items117"), _
            resources.GetString("ComboBox单独工作时间表.Items118"), _
            resources.GetString("ComboBox单独工作时间表.Items119")})
        ' Type_Option_Reset selects index 0 of these 120 entries.
        resources.ApplyResources(ComboBox单独工作时间表, "ComboBox单独工作时间表")
        resources.ApplyResources(CheckBox省电, "CheckBox省电")
        resources.ApplyResources(Label单独工作时间表, "Label单独工作时间表")
        ' Type_Option_Reset selects index 5 of these 11 entries.
        ComboBoxTOT预报警时间.Items.Clear()
        ' The list has 11 entries, indexes 0 to 10. 超时禁发 below also has 11.
        Me.ComboBoxTOT预报警时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT预报警时间.Items"), _
            resources.GetString("ComboBoxTOT预报警时间.Items1"), _
            resources.GetString("ComboBoxTOT预报警时间.Items2"), _
            resources.GetString("ComboBoxTOT预报警时间.Items3"), _
            resources.GetString("ComboBoxTOT预报警时间.Items4"), _
            resources.GetString("ComboBoxTOT预报警时间.Items5"), _
            resources.GetString("ComboBoxTOT预报警时间.Items6"), _
            resources.GetString("ComboBoxTOT预报警时间.Items7"), _
            resources.GetString("ComboBoxTOT预报警时间.Items8"), _
            resources.GetString("ComboBoxTOT预报警时间.Items9"), _
            resources.GetString("ComboBoxTOT预报警时间.Items10")})
        resources.ApplyResources(ComboBoxTOT预报警时间, "ComboBoxTOT预报警时间")
        resources.ApplyResources(LabelTOT预报警时间, "LabelTOT预报警时间")
        ' Type_Option_Reset selects index 0 of these 61 entries.
        ComboBox可再键时间.Items.Clear()
        ' The list has 61 entries, Items to Items60, so indexes run from 0 to 60.
        Me.ComboBox可再键时间.Items.AddRange(New Object() {resources.GetString("ComboBox可再键时间.Items"), _
            resources.GetString("ComboBox可再键时间.Items1"), _
            resources.GetString("ComboBox可再键时间.Items2"), _
            resources.GetString("ComboBox可再键时间.Items3"), _
            resources.GetString("ComboBox可再键时间.Items4"), _
            resources.GetString("ComboBox可再键时间.Items5"), _
            resources.GetString("ComboBox可再键时间.Items6"), _
            resources.GetString("ComboBox可再键时间.Items7"), _
            resources.GetString("ComboBox可再键时间.Items8"), _
            resources.GetString("ComboBox可再键时间.Items9"), _
            resources.GetString("ComboBox可再键时间.Items10"), _
            resources.GetString("ComboBox可再键时间.Items11"), _
            resources.GetString("ComboBox可再键时间.Items12"), _
            resources.GetString("ComboBox可再键时间.Items13"), _
            resources.GetString("ComboBox可再键时间.Items14"), _
            resources.GetString("ComboBox可再键时间.Items15"), _
            resources.GetString("ComboBox可再键时间.Items16"), _
            resources.GetString("ComboBox可再键时间.Items17"), _
            resources.GetString("ComboBox可再键时间.Items18"), _
            resources.GetString("ComboBox可再键时间.Items19"), _
            resources.GetString("ComboBox可再键时间.Items20"), _
            resources.GetString("ComboBox可再键时间.Items21"), _
            resources.GetString("ComboBox可再键时间.Items22"), _
            resources.GetString("ComboBox可再键时间.Items23"), _
            resources.GetString("ComboBox可再键时间.Items24"), _
            resources.GetString("ComboBox可再键时间.Items25"), _
            resources.GetString("ComboBox可再键时间.Items26"), _
            resources.GetString("ComboBox可再键时间.Items27"), _
            resources.GetString("ComboBox可再键时间.Items28"), _
            resources.GetString("ComboBox可再键时间.Items29"), _
            resources.GetString("ComboBox可再键时间.Items30"), _
            resources.GetString("ComboBox可再键时间.Items31"), _
            resources.GetString("ComboBox可再键时间.Items32"), _
            resources.GetString("ComboBox可再键时间.Items33"), _
            resources.GetString("ComboBox可再键时间.Items34"), _
            resources.GetString("ComboBox可再键时间.Items35"), _
            resources.GetString("ComboBox可再键时间.Items36"), _
            resources.GetString("ComboBox可再键时间.Items37"), _
            resources.GetString("ComboBox可再键时间.Items38"), _
            resources.GetString("ComboBox可再键时间.Items39"), _
            resources.GetString("ComboBox可再键时间.Items40"), _
            resources.GetString("ComboBox可再键时间.Items41"), _
            resources.GetString("ComboBox可再键时间.Items42"), _
            resources.GetString("ComboBox可再键时间.Items43"), _
            resources.GetString("ComboBox可再键时间.Items44"), _
            resources.GetString("ComboBox可再键时间.Items45"), _
            resources.GetString("ComboBox可再键时间.Items46"), _
            resources.GetString("ComboBox可再键时间.Items47"), _
            resources.GetString("ComboBox可再键时间.Items48"), _
            resources.GetString("ComboBox可再键时间.Items49"), _
            resources.GetString("ComboBox可再键时间.Items50"), _
            resources.GetString("ComboBox可再键时间.Items51"), _
            resources.GetString("ComboBox可再键时间.Items52"), _
            resources.GetString("ComboBox可再键时间.Items53"), _
            resources.GetString("ComboBox可再键时间.Items54"), _
            resources.GetString("ComboBox可再键时间.Items55"), _
            resources.GetString("ComboBox可再键时间.Items56"), _
            resources.GetString("ComboBox可再键时间.Items57"), _
            resources.GetString("ComboBox可再键时间.Items58"), _
            resources.GetString("ComboBox可再键时间.Items59"), _
            resources.GetString("ComboBox可再键时间.Items60")})
        resources.ApplyResources(ComboBox可再键时间, "ComboBox可再键时间")
        resources.ApplyResources(Label可再键时间, "Label可再键时间")
        ' Type_Option_Reset selects index 0 here and in 省电模式, and index 1 in 尾音消除, so each of
        ' these three-entry lists stays within range.
        ComboBox脱网模式.Items.Clear()
        ' The list has 3 entries. 省电模式 and 尾音消除 below also hold 3.
        Me.ComboBox脱网模式.Items.AddRange(New Object() {resources.GetString("ComboBox脱网模式.Items"), _
                                                                                          resources.GetString("ComboBox脱网模式.Items1"), _
                                                                                            resources.GetString("ComboBox脱网模式.Items2")})
        resources.ApplyResources(ComboBox脱网模式, "ComboBox脱网模式")
        resources.ApplyResources(Label脱网模式, "Label脱网模式")
        ' CheckBox声控开关 is cleared by Type_Option_Reset and saved as True or False; only its
        ' caption comes from here.
        resources.ApplyResources(CheckBox声控开关, "CheckBox声控开关")
        ComboBox省电模式.Items.Clear()
        Me.ComboBox省电模式.Items.AddRange(New Object() {resources.GetString("ComboBox省电模式.Items"), _
            resources.GetString("ComboBox省电模式.Items1"), _
            resources.GetString("ComboBox省电模式.Items2")})
        resources.ApplyResources(ComboBox省电模式, "ComboBox省电模式")
        resources.ApplyResources(Label省电模式, "Label省电模式")

        ' Type_Option_Reset selects index 1 here, the last of the two entries, and index 0 in
        ' ComboBox功率.
        ComboBox语音报号.Items.Clear()
        ' The list has 2 entries. 功率 below also has 2, unlike the three-level grid column 发射功率.
        Me.ComboBox语音报号.Items.AddRange(New Object() {resources.GetString("ComboBox语音报号.Items"), _
            resources.GetString("ComboBox语音报号.Items1")})
        resources.ApplyResources(ComboBox语音报号, "ComboBox语音报号")

        resources.ApplyResources(Label语音报号, "Label语音报号")

        ComboBox功率.Items.Clear()
        Me.ComboBox功率.Items.AddRange(New Object() {resources.GetString("ComboBox功率.Items"), _
            resources.GetString("ComboBox功率.Items1")})
        resources.ApplyResources(ComboBox功率, "ComboBox功率")
        resources.ApplyResources(Label功率, "Label功率")
        ' Type_Option_Reset selects index 2 of these six entries.
        ComboBox声控延时时间.Items.Clear()
        ' The list has 6 entries, indexes 0 to 5.
        Me.ComboBox声控延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox声控延时时间.Items"), _
                                                                          resources.GetString("ComboBox声控延时时间.Items1"), _
                                                                          resources.GetString("ComboBox声控延时时间.Items2"), _
                                                                          resources.GetString("ComboBox声控延时时间.Items3"), _
                                                                          resources.GetString("ComboBox声控延时时间.Items4"), _
                                                                          resources.GetString("ComboBox声控延时时间.Items5")})
        resources.ApplyResources(ComboBox声控延时时间, "ComboBox声控延时时间")
        resources.ApplyResources(Label3, "Label3")
        ComboBox尾音消除.Items.Clear()
        Me.ComboBox尾音消除.Items.AddRange(New Object() {resources.GetString("ComboBox尾音消除.Items"), _
            resources.GetString("ComboBox尾音消除.Items1"), _
                       resources.GetString("ComboBox尾音消除.Items2")})
        resources.ApplyResources(ComboBox尾音消除, "ComboBox尾音消除")
        resources.ApplyResources(Label尾音消除, "Label尾音消除")
        ' Type_Option_Reset selects index 4 here, the last of the five entries.
        ComboBox紧急呼叫开关.Items.Clear()
        ' The list has 5 entries, indexes 0 to 4.
        Me.ComboBox紧急呼叫开关.Items.AddRange(New Object() {resources.GetString("ComboBox紧急呼叫开关.Items"), _
                                                                            resources.GetString("ComboBox紧急呼叫开关.Items1"), _
                                                                            resources.GetString("ComboBox紧急呼叫开关.Items2"), _
                                                                            resources.GetString("ComboBox紧急呼叫开关.Items3"), _
                                                                            resources.GetString("ComboBox紧急呼叫开关.Items4")})
        resources.ApplyResources(ComboBox紧急呼叫开关, "ComboBox紧急呼叫开关")
        resources.ApplyResources(Label紧急呼叫开关, "Label紧急呼叫开关")
        ' Type_Option_Reset selects index 3 of these 11 entries.
        ComboBox超时禁发.Items.Clear()
        Me.ComboBox超时禁发.Items.AddRange(New Object() {resources.GetString("ComboBox超时禁发.Items"), _
        resources.GetString("ComboBox超时禁发.Items1"), _
        resources.GetString("ComboBox超时禁发.Items2"), _
        resources.GetString("ComboBox超时禁发.Items3"), _
        resources.GetString("ComboBox超时禁发.Items4"), _
        resources.GetString("ComboBox超时禁发.Items5"), _
        resources.GetString("ComboBox超时禁发.Items6"), _
        resources.GetString("ComboBox超时禁发.Items7"), _
        resources.GetString("ComboBox超时禁发.Items8"), _
        resources.GetString("ComboBox超时禁发.Items9"), _
        resources.GetString("ComboBox超时禁发.Items10")})
        resources.ApplyResources(ComboBox超时禁发, "ComboBox超时禁发")
        resources.ApplyResources(Label4, "Label4")
        ' Type_Option_Reset selects index 4 of these nine entries.
        ComboBox声控增益.Items.Clear()
        ' The list has 9 entries, indexes 0 to 8.
        Me.ComboBox声控增益.Items.AddRange(New Object() {resources.GetString("ComboBox声控增益.Items"), _
            resources.GetString("ComboBox声控增益.Items1"), _
            resources.GetString("ComboBox声控增益.Items2"), _
            resources.GetString("ComboBox声控增益.Items3"), _
            resources.GetString("ComboBox声控增益.Items4"), _
            resources.GetString("ComboBox声控增益.Items5"), _
                                           resources.GetString("ComboBox声控增益.Items6"), _
                                           resources.GetString("ComboBox声控增益.Items7"), _
                                           resources.GetString("ComboBox声控增益.Items8")})
        resources.ApplyResources(ComboBox声控增益, "ComboBox声控增益")
        resources.ApplyResources(Label2, "Label2")
        ' Type_Option_Reset selects index 5 of these ten entries.
        ComboBox静噪等级.Items.Clear()
        ' The list has 10 entries, indexes 0 to 9.
        Me.ComboBox静噪等级.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级.Items"), _
                                         resources.GetString("ComboBox静噪等级.Items1"), _
                                        resources.GetString("ComboBox静噪等级.Items2"), _
                                          resources.GetString("ComboBox静噪等级.Items3"), _
                                         resources.GetString("ComboBox静噪等级.Items4"), _
                                          resources.GetString("ComboBox静噪等级.Items5"), _
          resources.GetString("ComboBox静噪等级.Items6"), _
                        resources.GetString("ComboBox静噪等级.Items7"), _
                    resources.GetString("ComboBox静噪等级.Items8"), _
                                resources.GetString("ComboBox静噪等级.Items9")})
        resources.ApplyResources(ComboBox静噪等级, "ComboBox静噪等级")
        resources.ApplyResources(Label1, "Label1")
        ' TabPage1's caption and stored properties are set here; TabControl嵌入信息 gets its own call
        ' below, since a page's key does not reach its control.
        resources.ApplyResources(TabPage1, "TabPage1")
        ' This reloads only the grid's own stored properties. Cell values are left alone; only the
        ' column lists and headers change below.
        resources.ApplyResources(DataGridView1, "DataGridView1")
        resources.ApplyResources(TabControl嵌入信息, "TabControl嵌入信息")
        ' Only the label is set here. TextBox电子串号, which 选项控件 saves as text, gets no call in this
        ' method, so its contents and properties are unaffected by a switch.
        resources.ApplyResources(Label电子串号, "Label电子串号")

        ' Only the resource properties of the frequency columns, such as the header, are reloaded.
        ' No item list is rebuilt for them.
        resources.ApplyResources(Column接收频率, "Column接收频率")

        ' Input_Freq_Process writes transmit values back as digits with one dot, such as
        ' "145.68750", and Channel_Reset copies the receive text here, so these cells hold no text
        ' that depends on Language and need no remapping after a switch.
        resources.ApplyResources(Column发射频率, "Column发射频率")

        ' The header and other stored properties come from resources. The choice list is rebuilt
        ' below from hard-coded texts instead of resources, which is why each language needs its
        ' own branch.
        resources.ApplyResources(Column亚音频解码, "Column亚音频解码")
        ' Clearing and refilling the column's Items changes the list for every cell in the column
        ' at once. A cell whose Value is not among the new Items makes the grid raise DataError
        ' when it formats or paints that cell. So a cell holding "关" no longer matches after a
        ' switch to "en", where the first entry reads "OFF". Entries such as "67.0" or "D023N"
        ' read the same in all three lists and stay valid.
        Me.Column亚音频解码.Items.Clear()
        ' Language must equal "zh-CHS", "en" or "zh-CHT" exactly. Any other culture name, such as
        ' "en-US" or "zh-Hans", matches no Case. Because Items was cleared just above, the column
        ' is then left with no choices at all. The resource-driven controls above still get texts
        ' in that case, since ComponentResourceManager falls back along the culture chain, so only
        ' the hard-coded grid lists end up empty.
        Select Case Language
            ' In Form1_Load a cell in this column survives the switch through the file.
            ' WriteLine_Text saved it as its index in the list loaded before, and ReadLine_Text,
            ' run after this method, puts back the item at that index here, so a cell holding the
            ' off text at index 0 comes back as whatever index 0 holds in the branch that runs,
            ' "OFF" under "en".
            Case "zh-CHS"
                Me.Column亚音频解码.Items.AddRange(New Object() {"关", _
                                   "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                    "82.5", "85.4", "88.5", "91.5", "94.8", _
                                    "97.4", "100.0", "103.5", "107.2", "110.9", _
                                    "114.8", "118.8", "123.0", "127.3", "131.8", _
                                    "136.5", "141.3", "146.2", "151.4", "156.7", _
                                    "159.8", "162.2", "165.5", "167.9", "171.3", _
                                    "173.8", "177.3", "179.9", "183.5", "186.2", _
                                    "189.9", "192.8", "196.6", "199.5", "203.5", _
                                    "206.5", "210.7", "218.1", "225.7", "229.1", _
                                    "233.6", "241.8", "250.3", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})

            ' Indexes 1 to 50 hold the 50 tones from "67.0" to "254.1", and the codes starting
            ' with "D" begin at index 51. The same split holds in every branch and in Column亚音频编码,
            ' which is what lets an index saved by WriteLine_Text carry a cell across languages.
            Case "en"
                ' After index 0 this holds the same 262 entries as the zh-CHS branch; only the off
                ' text changes.
                Me.Column亚音频解码.Items.AddRange(New Object() {"OFF", _
                                   "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                    "82.5", "85.4", "88.5", "91.5", "94.8", _
                                    "97.4", "100.0", "103.5", "107.2", "110.9", _
                                    "114.8", "118.8", "123.0", "127.3", "131.8", _
                                    "136.5", "141.3", "146.2", "151.4", "156.7", _
                                    "159.8", "162.2", "165.5", "167.9", "171.3", _
                                    "173.8", "177.3", "179.9", "183.5", "186.2", _
                                    "189.9", "192.8", "196.6", "199.5", "203.5", _
                                    "206.5", "210.7", "218.1", "225.7", "229.1", _
                                    "233.6", "241.8", "250.3", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})

            ' CellEndEdit tests for off by comparing a cell with its column's Items(0), so the
            ' test follows whichever of "关", "OFF" or "關" this Select Case loads.
            Case "zh-CHT"
                ' After index 0 this holds the same 262 entries as the other two branches. "關" is
                ' the Traditional form of the zh-CHS off text.
                Me.Column亚音频解码.Items.AddRange(New Object() {"關", _
                                   "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                    "82.5", "85.4", "88.5", "91.5", "94.8", _
                                    "97.4", "100.0", "103.5", "107.2", "110.9", _
                                    "114.8", "118.8", "123.0", "127.3", "131.8", _
                                    "136.5", "141.3", "146.2", "151.4", "156.7", _
                                    "159.8", "162.2", "165.5", "167.9", "171.3", _
                                    "173.8", "177.3", "179.9", "183.5", "186.2", _
                                    "189.9", "192.8", "196.6", "199.5", "203.5", _
                                    "206.5", "210.7", "218.1", "225.7", "229.1", _
                                    "233.6", "241.8", "250.3", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})
        End Select
        ' ApplyResources for the encoder column runs before its Clear, so its header and other
        ' stored properties change even when the Select Case below matches nothing and leaves the
        ' list empty.
        resources.ApplyResources(Column亚音频编码, "Column亚音频编码")
        ' CellEndEdit copies the decoder value into this column while the encoder cell still
        ' equals Items(0), so every decoder entry needs an equal text in this list for the copied
        ' value to be one of its items.
        Me.Column亚音频编码.Items.Clear()
        ' The same rule as the decoder column applies: a Language value outside the three cases
        ' leaves this column empty after the Clear above.
        Select Case Language
            Case "zh-CHS"
                ' This list is identical to the decoder list for the same language. One index
                ' therefore selects the same tone or code in either column.
                Me.Column亚音频编码.Items.AddRange(New Object() {"关", _
                                   "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                    "82.5", "85.4", "88.5", "91.5", "94.8", _
                                    "97.4", "100.0", "103.5", "107.2", "110.9", _
                                    "114.8", "118.8", "123.0", "127.3", "131.8", _
                                    "136.5", "141.3", "146.2", "151.4", "156.7", _
                                    "159.8", "162.2", "165.5", "167.9", "171.3", _
                                    "173.8", "177.3", "179.9", "183.5", "186.2", _
                                    "189.9", "192.8", "196.6", "199.5", "203.5", _
                                    "206.5", "210.7", "218.1", "225.7", "229.1", _
                                    "233.6", "241.8", "250.3", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})

            ' The English list mirrors the decoder's English list entry for entry, so a value
            ' copied from the decoder cell in CellEndEdit always finds a matching item here.
            Case "en"
                ' A cell that still holds "关" once this list is loaded is not among its items:
                ' WriteLine_Text's IndexOf then returns -1, the file gets -1, and ReadLine_Text
                ' turns that back into "", so a save made after the switch does not keep that
                ' cell's off text.
                Me.Column亚音频编码.Items.AddRange(New Object() {"OFF", _
                                  "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                   "82.5", "85.4", "88.5", "91.5", "94.8", _
                                   "97.4", "100.0", "103.5", "107.2", "110.9", _
                                   "114.8", "118.8", "123.0", "127.3", "131.8", _
                                   "136.5", "141.3", "146.2", "151.4", "156.7", _
                                   "159.8", "162.2", "165.5", "167.9", "171.3", _
                                   "173.8", "177.3", "179.9", "183.5", "186.2", _
                                   "189.9", "192.8", "196.6", "199.5", "203.5", _
                                   "206.5", "210.7", "218.1", "225.7", "229.1", _
                                   "233.6", "241.8", "250.3", "254.1", "D023N", _
                                   "D025N", "D026N", "D031N", "D032N", "D036N", _
                                   "D043N", "D047N", "D050N", "D051N", "D053N", _
                                   "D054N", "D065N", "D071N", "D072N", "D073N", _
                                   "D074N", "D114N", "D115N", "D116N", "D122N", _
                                   "D125N", "D131N", "D132N", "D134N", "D143N", _
                                   "D145N", "D152N", "D155N", "D156N", "D162N", _
                                   "D165N", "D172N", "D174N", "D205N", "D212N", _
                                   "D223N", "D225N", "D226N", "D243N", "D244N", _
                                   "D245N", "D246N", "D251N", "D252N", "D255N", _
                                   "D261N", "D263N", "D265N", "D266N", "D271N", _
                                   "D274N", "D306N", "D311N", "D315N", "D325N", _
                                   "D331N", "D332N", "D343N", "D346N", "D351N", _
                                   "D356N", "D364N", "D365N", "D371N", "D411N", _
                                   "D412N", "D413N", "D423N", "D431N", "D432N", _
                                   "D445N", "D446N", "D452N", "D454N", "D455N", _
                                   "D462N", "D464N", "D465N", "D466N", "D503N", _
                                   "D506N", "D516N", "D523N", "D526N", "D532N", _
                                   "D546N", "D565N", "D606N", "D612N", "D624N", _
                                   "D627N", "D631N", "D632N", "D645N", "D654N", _
                                   "D662N", "D664N", "D703N", "D712N", "D723N", _
                                   "D731N", "D732N", "D734N", "D743N", "D754N", _
                                   "D023I", "D025I", "D026I", "D031I", "D032I", _
                                   "D036I", "D043I", "D047I", "D050I", "D051I", _
                                   "D053I", "D054I", "D065I", "D071I", "D072I", _
                                   "D073I", "D074I", "D114I", "D115I", "D116I", _
                                   "D122I", "D125I", "D131I", "D132I", "D134I", _
                                   "D143I", "D145I", "D152I", "D155I", "D156I", _
                                   "D162I", "D165I", "D172I", "D174I", "D205I", _
                                   "D212I", "D223I", "D225I", "D226I", "D243I", _
                                   "D244I", "D245I", "D246I", "D251I", "D252I", _
                                   "D255I", "D261I", "D263I", "D265I", "D266I", _
                                   "D271I", "D274I", "D306I", "D311I", "D315I", _
                                   "D325I", "D331I", "D332I", "D343I", "D346I", _
                                   "D351I", "D356I", "D364I", "D365I", "D371I", _
                                   "D411I", "D412I", "D413I", "D423I", "D431I", _
                                   "D432I", "D445I", "D446I", "D452I", "D454I", _
                                   "D455I", "D462I", "D464I", "D465I", "D466I", _
                                   "D503I", "D506I", "D516I", "D523I", "D526I", _
                                   "D532I", "D546I", "D565I", "D606I", "D612I", _
                                   "D624I", "D627I", "D631I", "D632I", "D645I", _
                                   "D654I", "D662I", "D664I", "D703I", "D712I", _
                                   "D723I", "D731I", "D732I", "D734I", "D743I", _
                                   "D754I"})

            ' Channel_Reset takes Column亚音频编码.Items(0) from whichever branch ran, so a reset row
            ' shows "關" in this column under zh-CHT.
            Case "zh-CHT"
                Me.Column亚音频编码.Items.AddRange(New Object() {"關", _
                                   "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", _
                                    "82.5", "85.4", "88.5", "91.5", "94.8", _
                                    "97.4", "100.0", "103.5", "107.2", "110.9", _
                                    "114.8", "118.8", "123.0", "127.3", "131.8", _
                                    "136.5", "141.3", "146.2", "151.4", "156.7", _
                                    "159.8", "162.2", "165.5", "167.9", "171.3", _
                                    "173.8", "177.3", "179.9", "183.5", "186.2", _
                                    "189.9", "192.8", "196.6", "199.5", "203.5", _
                                    "206.5", "210.7", "218.1", "225.7", "229.1", _
                                    "233.6", "241.8", "250.3", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})

        End Select
        ' Column信道 is read by position in CellEndEdit. Index 0 empties the row through
        ' Channel_Nop, and index k from 1 to 13 loads ChannelFreqTbl(k - 1) as text, e.g. "1a" at
        ' index 9 loads ChannelFreqTbl(8).
        resources.ApplyResources(Column信道, "Column信道")
        ' Channel_Nop writes "" into this column, which equals item 0, so a cleared row holds a
        ' value this list contains.
        Me.Column信道.Items.Clear()
        ' The 14 entries do not depend on Language: a blank first entry, "01" to "08" at 1 to 8,
        ' then "1a" to "5a" at 9 to 13. Because the texts never change, cells in this column stay
        ' valid across a language switch. The list is still cleared and refilled on every call.
        Me.Column信道.Items.AddRange(New Object() {"", _
                                        "01", "02", "03", "04", "05", _
                                  "06", "07", "08", "1a", "2a", _
                                   "3a", "4a", "5a"})


        ' Column信令 is read by position in CellEndEdit: items 1 to 38, "01" to "38", select
        ' CTCSSTBL(0) to CTCSSTBL(37) for both tone columns, e.g. "05" at index 5 writes
        ' CTCSSTBL(4) formatted as "###.0". From index 39 on, the item text itself is copied into
        ' the tone columns.
        resources.ApplyResources(Column信令, "Column信令")
        ' Unlike the tone columns above and the grid columns below, this list does not depend on
        ' Language. Its first entry is "OFF" in all three languages, so a cell holding it stays
        ' valid across a switch.
        Me.Column信令.Items.Clear()
        ' Indexes 39 to 50 hold twelve tone texts, and from index 51 this list repeats the tone
        ' columns' "D" entries in the same order, starting with "D023N" at 51 as in those lists.
        ' Each of these texts also appears in both tone lists, so copying one across in
        ' CellEndEdit gives the tone cells a value their lists contain.
        Me.Column信令.Items.AddRange(New Object() {"OFF", _
                                   "01", "02", "03", "04", "05", "06", _
                                    "07", "08", "09", "10", "11", _
                                    "12", "13", "14", "15", "16", _
                                    "17", "18", "19", "20", "21", _
                                    "22", "23", "24", "25", "26", _
                                    "27", "28", "29", "30", "31", _
                                    "32", "33", "34", "35", "36", _
                                    "37", "38", "69.3", "159.8", "165.5", _
                                    "171.3", "177.3", "183.5", "189.9", "196.6", _
                                    "199.5", "206.5", "229.1", "254.1", "D023N", _
                                    "D025N", "D026N", "D031N", "D032N", "D036N", _
                                    "D043N", "D047N", "D050N", "D051N", "D053N", _
                                    "D054N", "D065N", "D071N", "D072N", "D073N", _
                                    "D074N", "D114N", "D115N", "D116N", "D122N", _
                                    "D125N", "D131N", "D132N", "D134N", "D143N", _
                                    "D145N", "D152N", "D155N", "D156N", "D162N", _
                                    "D165N", "D172N", "D174N", "D205N", "D212N", _
                                    "D223N", "D225N", "D226N", "D243N", "D244N", _
                                    "D245N", "D246N", "D251N", "D252N", "D255N", _
                                    "D261N", "D263N", "D265N", "D266N", "D271N", _
                                    "D274N", "D306N", "D311N", "D315N", "D325N", _
                                    "D331N", "D332N", "D343N", "D346N", "D351N", _
                                    "D356N", "D364N", "D365N", "D371N", "D411N", _
                                    "D412N", "D413N", "D423N", "D431N", "D432N", _
                                    "D445N", "D446N", "D452N", "D454N", "D455N", _
                                    "D462N", "D464N", "D465N", "D466N", "D503N", _
                                    "D506N", "D516N", "D523N", "D526N", "D532N", _
                                    "D546N", "D565N", "D606N", "D612N", "D624N", _
                                    "D627N", "D631N", "D632N", "D645N", "D654N", _
                                    "D662N", "D664N", "D703N", "D712N", "D723N", _
                                    "D731N", "D732N", "D734N", "D743N", "D754N", _
                                    "D023I", "D025I", "D026I", "D031I", "D032I", _
                                    "D036I", "D043I", "D047I", "D050I", "D051I", _
                                    "D053I", "D054I", "D065I", "D071I", "D072I", _
                                    "D073I", "D074I", "D114I", "D115I", "D116I", _
                                    "D122I", "D125I", "D131I", "D132I", "D134I", _
                                    "D143I", "D145I", "D152I", "D155I", "D156I", _
                                    "D162I", "D165I", "D172I", "D174I", "D205I", _
                                    "D212I", "D223I", "D225I", "D226I", "D243I", _
                                    "D244I", "D245I", "D246I", "D251I", "D252I", _
                                    "D255I", "D261I", "D263I", "D265I", "D266I", _
                                    "D271I", "D274I", "D306I", "D311I", "D315I", _
                                    "D325I", "D331I", "D332I", "D343I", "D346I", _
                                    "D351I", "D356I", "D364I", "D365I", "D371I", _
                                    "D411I", "D412I", "D413I", "D423I", "D431I", _
                                    "D432I", "D445I", "D446I", "D452I", "D454I", _
                                    "D455I", "D462I", "D464I", "D465I", "D466I", _
                                    "D503I", "D506I", "D516I", "D523I", "D526I", _
                                    "D532I", "D546I", "D565I", "D606I", "D612I", _
                                    "D624I", "D627I", "D631I", "D632I", "D645I", _
                                    "D654I", "D662I", "D664I", "D703I", "D712I", _
                                    "D723I", "D731I", "D732I", "D734I", "D743I", _
                                    "D754I"})

        ' Channel_Reset picks Column宽窄带.Items(1) by position, so a reset row gets whatever index 1
        ' holds in the branch below.
        resources.ApplyResources(Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.Clear()

        ' Index 0 is wide and index 1 is narrow in every language, so a cell can be carried across
        ' a switch by its position. The zh-CHS and zh-CHT texts differ, so a cell holding one does
        ' not match the other's list.
        Select Case Language
            Case "zh-CHS"
                ' An unmatched Language leaves this column empty, for the reason given at the
                ' decoder column.
                Me.Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
            Case "en"
                Me.Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
            Case "zh-CHT"
                Me.Column宽窄带.Items.AddRange(New Object() {"寬帶", "窄帶"})
        End Select

        ' Channel_Reset sets this column to Items(0), the first entry of whichever branch runs
        ' below, and WriteLine_Text saves it as 0, 1 or 2.
        resources.ApplyResources(Column繁忙禁发, "Column繁忙禁发")

        Me.Column繁忙禁发.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Me.Column繁忙禁发.Items.AddRange(New Object() {"关闭", _
                                                               "信令", _
                                                                  "载波"})
            Case "en"
                Me.Column繁忙禁发.Items.AddRange(New Object() {"OFF", _
                                                               "QT/DQT", _
                                                               "Carrier"})
            Case "zh-CHT"
                ' The zh-CHT branch repeats the zh-CHS texts character for character. A cell
                ' holding one of them stays valid when switching between the two Chinese
                ' languages, but not to or from "en". The order is the same in all three branches:
                ' index 0 is off, 1 is signalling ("QT/DQT" in English) and 2 is carrier.
                Me.Column繁忙禁发.Items.AddRange(New Object() {"关闭", _
                                                              "信令", _
                                                                  "载波"})
        End Select
        ' Channel_Reset sets this column to Items(1), and WriteLine_Text saves it as 0 or 1, which
        ' ReadLine_Text maps back onto whichever list is loaded.
        resources.ApplyResources(Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                ' Index 0 is delete and index 1 is add in every language. "删除" and "刪除" differ
                ' between the two Chinese lists while "添加" is shared, so only some cells keep a
                ' matching text on a Chinese-to-Chinese switch.
                Me.Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
            Case "en"
                Me.Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
            Case "zh-CHT"
                Me.Column扫描添加.Items.AddRange(New Object() {"刪除", "添加"})
        End Select
        ' Channel_Reset sets this column to Items(0), and a saved index of 0, 1 or 2 reads back
        ' through ReadLine_Text as the item at that position here.
        resources.ApplyResources(Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                ' Low, middle and high sit at 0, 1 and 2. The zh-CHT branch repeats the zh-CHS
                ' texts, and only the English branch changes them.
                Me.Column发射功率.Items.AddRange(New Object() {"低", "中", "高"})
            Case "en"
                Me.Column发射功率.Items.AddRange(New Object() {"Low", "Middle", "High"})
            ' Because this branch repeats the zh-CHS texts, a power cell keeps a matching value
            ' when switching between the two Chinese languages without any remapping through the
            ' file.
            Case "zh-CHT"
                Me.Column发射功率.Items.AddRange(New Object() {"低", "中", "高"})
        End Select
        ' GroupBox参数 is not among the boxes in GroupBox_Paint's Handles clause, so its title is
        ' not repainted by that handler.
        resources.ApplyResources(GroupBox参数, "GroupBox参数")

        ' TextBox参考晶体, TextBox中频 and the three 电调电压 boxes are saved as text by WriteLine_Text. A
        ' Text stored in their resources would replace the entered value, which Form1_Load's
        ' ReadLine_Text then puts back.
        resources.ApplyResources(TextBox参考晶体, "TextBox参考晶体")
        resources.ApplyResources(TextBox中频, "TextBox中频")
        ' Button参数写频 and Button参数读频 get only their stored properties here; event subscriptions are
        ' not resource properties, so their Click wiring is unaffected.
        resources.ApplyResources(Button参数写频, "Button参数写频")
        resources.ApplyResources(Label11, "Label11")
        resources.ApplyResources(Button参数读频, "Button参数读频")
        resources.ApplyResources(Label10, "Label10")
        resources.ApplyResources(TextBox390电调电压, "TextBox390电调电压")
        resources.ApplyResources(TextBox370电调电压, "TextBox370电调电压")
        resources.ApplyResources(TextBox350电调电压, "TextBox350电调电压")
        resources.ApplyResources(Label9, "Label9")
        resources.ApplyResources(Label8, "Label8")
        resources.ApplyResources(Label7, "Label7")
        resources.ApplyResources(Button1, "Button1")
        ' TextBox密码 is saved as plain text like the other text boxes in 选项控件, so a Text stored for
        ' it here would be overwritten by the file in Form1_Load.
        resources.ApplyResources(TextBox密码, "TextBox密码")
        resources.ApplyResources(Label密码, "Label密码")
        ' Type_Option_Reset selects index 3 here, the last of the four entries.
        ComboBox监听.Items.Clear()
        ' The list has 4 entries, indexes 0 to 3.
        Me.ComboBox监听.Items.AddRange(New Object() {resources.GetString("ComboBox监听.Items"), _
                                                    resources.GetString("ComboBox监听.Items1"), _
                                                    resources.GetString("ComboBox监听.Items2"), _
                                                    resources.GetString("ComboBox监听.Items3")})
        resources.ApplyResources(ComboBox监听, "ComboBox监听")
        resources.ApplyResources(Label监听, "Label监听")
        ' "$this" is the designer's key for the form itself. It sets the form's own stored
        ' properties, such as its caption, after all child controls have been handled.
        resources.ApplyResources(Me, "$this")

        ' Unlike the columns, the header cell is not cleared first. An unmatched Language
        ' therefore keeps the previous header text rather than blanking it. zh-CHT uses the same
        ' text as zh-CHS.
        Select Case Language
            ' Form1_Load already set this header from publicva.Language before the culture change;
            ' this Select Case sets it again from Language as read from the culture, which is "en"
            ' on that path.
            Case "zh-CHS"
                Me.DataGridView1.TopLeftHeaderCell.Value = "信道"
            Case "en"
                Me.DataGridView1.TopLeftHeaderCell.Value = "CH"
            Case "zh-CHT"
                Me.DataGridView1.TopLeftHeaderCell.Value = "信道"
        End Select
        ' Mono repaints no column header when its HeaderText changes.
        Me.DataGridView1.Invalidate()
        ' The manager is replaced before the dialogs are touched because they reuse key names that
        ' Form1's resources also hold, such as "Button1" and "$this". Looking those up through
        ' Form1's manager would push Form1's own button and form properties, texts and sizes
        ' included, onto the dialog. Each dialog needs a manager built from its own type, and the
        ' same variable is reused for each one in turn.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(读频提示框))
        ' 读频提示框 is used here as the form's Visual Basic default instance, which is created on
        ' first access if it does not exist yet. Only that instance receives the new texts. An
        ' instance made with New keeps the texts it was built with.
        resources.ApplyResources(读频提示框.Button1, "Button1")
        ' Form1_Load set ProgressBar读频.Maximum on this same default instance before calling this
        ' method, so the texts and the maximum both land on the dialog that
        ' 读频RToolStripMenuItem_Click later shows.
        resources.ApplyResources(读频提示框.Button2, "Button2")
        ' "$this" here resolves against 读频提示框's own resources, so it sets that dialog's own
        ' properties, not Form1's.
        resources.ApplyResources(读频提示框, "$this")

        ' This follows the same pattern as the read dialog: a manager built from 写频提示框's type,
        ' applied to that form's default instance.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(写频提示框))
        ' 写频提示框's default instance likewise already exists, since Form1_Load set
        ' ProgressBar写频.Maximum on it, so these calls reach the dialog 写频WToolStripMenuItem_Click
        ' shows.
        resources.ApplyResources(写频提示框.Button1, "Button1")
        resources.ApplyResources(写频提示框.Button2, "Button2")
        resources.ApplyResources(写频提示框, "$this")

        ' These keys resolve in AboutBox关于's own resources. ApplyResources sets only properties
        ' stored there, so any property without a stored value for the current culture or its
        ' fallbacks keeps what the about box already shows.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox关于))
        resources.ApplyResources(AboutBox关于, "$this")
        ' These calls reach the about box's controls through the default instance's fields, so
        ' they touch the same box that 关于TCToolStripMenuItem_Click shows, whether or not it has
        ' been shown yet.
        resources.ApplyResources(AboutBox关于.TableLayoutPanel, "TableLayoutPanel")
        resources.ApplyResources(AboutBox关于.LogoPictureBox, "LogoPictureBox")
        resources.ApplyResources(AboutBox关于.LabelProductName, "LabelProductName")
        resources.ApplyResources(AboutBox关于.LabelVersion, "LabelVersion")
        resources.ApplyResources(AboutBox关于.LabelCopyright, "LabelCopyright")
        resources.ApplyResources(AboutBox关于.LabelCompanyName, "LabelCompanyName")
        resources.ApplyResources(AboutBox关于.TextBoxDescription, "TextBoxDescription")
        ' OKButton_Click only calls Close. A form shown with ShowDialog is hidden rather than
        ' disposed when it closes, so the default instance, and the texts applied here, are kept
        ' for the next showing.
        resources.ApplyResources(AboutBox关于.OKButton, "OKButton")

    End Sub

#End Region


End Class
