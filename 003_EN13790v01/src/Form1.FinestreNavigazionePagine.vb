' Event handlers for one part of Form1: focus-loss handlers that pass numeric text boxes through
' ReplacePointtoComma, a check box that gates a combo box, and buttons that switch which page
' panels, buttons, text boxes and menu items are visible or enabled. Each text box handler copies
' its Text into the form field t, calls ReplacePointtoComma with no arguments, and writes t back,
' so t is the shared channel and must be filled before the call. Button56, Button162 and Button163
' each leave one page panel visible among Panel12, Panel13, Panel8 and Panel33, and one matching
' page button enabled among Button16, Button62, Button3 and Button6. Button56 also compacts the
' database through db and may clear flag_PRIVETRO, which decides which menu items it enables.
' MouseMove handlers write a hint into Label571 or Label113 over a button and clear it when the
' cursor moves over Panel33 or Panel13.
Imports DbAccess
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when TextBox266 loses focus, including when a click on a Button takes the focus away,
    ''' so the rewritten text is already in place before that button's Click handler runs. The value
    ''' travels only through the form field t: it is loaded here, ReplacePointtoComma takes no
    ''' arguments, and whatever t holds afterwards becomes the box's Text.
    ''' </summary>
    Private Sub TextBox266_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox266.LostFocus
        t = TextBox266.Text
        ' The call must stay between the two assignments: if it came after the write-back, the box
        ' would get its unchanged text back. If it throws, the write-back is skipped and the box
        ' keeps what was typed.
        ReplacePointtoComma()
        TextBox266.Text = t
    End Sub
    ''' <summary>
    ''' This and every other LostFocus handler below repeat the TextBox266 round trip for one box
    ''' each. The body names its own box instead of using sender, so one handler cannot be shared by
    ''' adding boxes to its Handles list; a new numeric box needs its own copy.
    ''' </summary>
    Private Sub TextBox267_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox267.LostFocus
        t = TextBox267.Text
        ReplacePointtoComma()
        TextBox267.Text = t
    End Sub
    ''' <summary>
    ''' All these handlers load and read the same field t, so each one finishes its load, call and
    ''' write-back before the next LostFocus can use t, since they all run one at a time on the
    ''' form's UI thread.
    ''' </summary>
    Private Sub TextBox283_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox283.LostFocus
        t = TextBox283.Text
        ReplacePointtoComma()
        TextBox283.Text = t
    End Sub
    Private Sub TextBox270_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox270.LostFocus
        t = TextBox270.Text
        ReplacePointtoComma()
        TextBox270.Text = t
    End Sub
    Private Sub TextBox271_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox271.LostFocus
        t = TextBox271.Text
        ReplacePointtoComma()
        TextBox271.Text = t
    End Sub
    Private Sub TextBox273_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox273.LostFocus
        t = TextBox273.Text
        ReplacePointtoComma()
        TextBox273.Text = t
    End Sub
    Private Sub TextBox274_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox274.LostFocus
        t = TextBox274.Text
        ReplacePointtoComma()
        TextBox274.Text = t
    End Sub
    Private Sub TextBox276_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox276.LostFocus
        t = TextBox276.Text
        ReplacePointtoComma()
        TextBox276.Text = t
    End Sub
    Private Sub TextBox277_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox277.LostFocus
        t = TextBox277.Text
        ReplacePointtoComma()
        TextBox277.Text = t
    End Sub
    Private Sub TextBox279_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox279.LostFocus
        t = TextBox279.Text
        ReplacePointtoComma()
        TextBox279.Text = t
    End Sub
    Private Sub TextBox280_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox280.LostFocus
        t = TextBox280.Text
        ReplacePointtoComma()
        TextBox280.Text = t
    End Sub
    Private Sub TextBox282_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox282.LostFocus
        t = TextBox282.Text
        ReplacePointtoComma()
        TextBox282.Text = t
    End Sub
    ''' <summary>
    ''' TextBox355 to TextBox358 appear between TextBox282 and TextBox286 here. The order of
    ''' handlers in the file has no effect, because each one runs only for the box named in its
    ''' Handles clause.
    ''' </summary>
    Private Sub TextBox355_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox355.LostFocus
        t = TextBox355.Text
        ReplacePointtoComma()
        TextBox355.Text = t
    End Sub
    Private Sub TextBox356_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox356.LostFocus
        t = TextBox356.Text
        ReplacePointtoComma()
        TextBox356.Text = t
    End Sub
    Private Sub TextBox357_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox357.LostFocus
        t = TextBox357.Text
        ReplacePointtoComma()
        TextBox357.Text = t
    End Sub
    Private Sub TextBox358_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox358.LostFocus
        t = TextBox358.Text
        ReplacePointtoComma()
        TextBox358.Text = t
    End Sub
    Private Sub TextBox286_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox286.LostFocus
        t = TextBox286.Text
        ReplacePointtoComma()
        TextBox286.Text = t
    End Sub
    Private Sub TextBox287_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox287.LostFocus
        t = TextBox287.Text
        ReplacePointtoComma()
        TextBox287.Text = t
    End Sub
    Private Sub TextBox289_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox289.LostFocus
        t = TextBox289.Text
        ReplacePointtoComma()
        TextBox289.Text = t
    End Sub
    Private Sub TextBox290_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox290.LostFocus
        t = TextBox290.Text
        ReplacePointtoComma()
        TextBox290.Text = t
    End Sub
    Private Sub TextBox292_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox292.LostFocus
        t = TextBox292.Text
        ReplacePointtoComma()
        TextBox292.Text = t
    End Sub
    Private Sub TextBox293_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox293.LostFocus
        t = TextBox293.Text
        ReplacePointtoComma()
        TextBox293.Text = t
    End Sub
    Private Sub TextBox295_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox295.LostFocus
        t = TextBox295.Text
        ReplacePointtoComma()
        TextBox295.Text = t
    End Sub
    Private Sub TextBox296_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox296.LostFocus
        t = TextBox296.Text
        ReplacePointtoComma()
        TextBox296.Text = t
    End Sub
    Private Sub TextBox298_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox298.LostFocus
        t = TextBox298.Text
        ReplacePointtoComma()
        TextBox298.Text = t
    End Sub
    Private Sub TextBox299_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox299.LostFocus
        t = TextBox299.Text
        ReplacePointtoComma()
        TextBox299.Text = t
    End Sub
    Private Sub TextBox302_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox302.LostFocus
        t = TextBox302.Text
        ReplacePointtoComma()
        TextBox302.Text = t
    End Sub
    Private Sub TextBox303_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox303.LostFocus
        t = TextBox303.Text
        ReplacePointtoComma()
        TextBox303.Text = t
    End Sub
    Private Sub TextBox305_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox305.LostFocus
        t = TextBox305.Text
        ReplacePointtoComma()
        TextBox305.Text = t
    End Sub
    Private Sub TextBox306_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox306.LostFocus
        t = TextBox306.Text
        ReplacePointtoComma()
        TextBox306.Text = t
    End Sub
    Private Sub TextBox308_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox308.LostFocus
        t = TextBox308.Text
        ReplacePointtoComma()
        TextBox308.Text = t
    End Sub
    Private Sub TextBox309_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox309.LostFocus
        t = TextBox309.Text
        ReplacePointtoComma()
        TextBox309.Text = t
    End Sub
    Private Sub TextBox311_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox311.LostFocus
        t = TextBox311.Text
        ReplacePointtoComma()
        TextBox311.Text = t
    End Sub
    Private Sub TextBox312_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox312.LostFocus
        t = TextBox312.Text
        ReplacePointtoComma()
        TextBox312.Text = t
    End Sub
    Private Sub TextBox314_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox314.LostFocus
        t = TextBox314.Text
        ReplacePointtoComma()
        TextBox314.Text = t
    End Sub
    Private Sub TextBox315_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox315.LostFocus
        t = TextBox315.Text
        ReplacePointtoComma()
        TextBox315.Text = t
    End Sub
    ''' <summary>
    ''' TextBox359 to TextBox362 follow the same pattern; TextBox362 is listed before TextBox361,
    ''' which again changes nothing at run time.
    ''' </summary>
    Private Sub TextBox359_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox359.LostFocus
        t = TextBox359.Text
        ReplacePointtoComma()
        TextBox359.Text = t
    End Sub
    Private Sub TextBox360_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox360.LostFocus
        t = TextBox360.Text
        ReplacePointtoComma()
        TextBox360.Text = t
    End Sub
    Private Sub TextBox362_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox362.LostFocus
        t = TextBox362.Text
        ReplacePointtoComma()
        TextBox362.Text = t
    End Sub
    Private Sub TextBox361_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox361.LostFocus
        t = TextBox361.Text
        ReplacePointtoComma()
        TextBox361.Text = t
    End Sub
    Private Sub TextBox318_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox318.LostFocus
        t = TextBox318.Text
        ReplacePointtoComma()
        TextBox318.Text = t
    End Sub
    Private Sub TextBox319_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox319.LostFocus
        t = TextBox319.Text
        ReplacePointtoComma()
        TextBox319.Text = t
    End Sub
    Private Sub TextBox321_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.LostFocus
        t = TextBox321.Text
        ReplacePointtoComma()
        TextBox321.Text = t
    End Sub
    Private Sub TextBox322_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox322.LostFocus
        t = TextBox322.Text
        ReplacePointtoComma()
        TextBox322.Text = t
    End Sub
    Private Sub TextBox324_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox324.LostFocus
        t = TextBox324.Text
        ReplacePointtoComma()
        TextBox324.Text = t
    End Sub
    Private Sub TextBox325_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox325.LostFocus
        t = TextBox325.Text
        ReplacePointtoComma()
        TextBox325.Text = t
    End Sub
    Private Sub TextBox327_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox327.LostFocus
        t = TextBox327.Text
        ReplacePointtoComma()
        TextBox327.Text = t
    End Sub
    Private Sub TextBox328_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox328.LostFocus
        t = TextBox328.Text
        ReplacePointtoComma()
        TextBox328.Text = t
    End Sub
    Private Sub TextBox330_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox330.LostFocus
        t = TextBox330.Text
        ReplacePointtoComma()
        TextBox330.Text = t
    End Sub
    Private Sub TextBox331_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox331.LostFocus
        t = TextBox331.Text
        ReplacePointtoComma()
        TextBox331.Text = t
    End Sub
    Private Sub TextBox334_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox334.LostFocus
        t = TextBox334.Text
        ReplacePointtoComma()
        TextBox334.Text = t
    End Sub
    Private Sub TextBox335_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox335.LostFocus
        t = TextBox335.Text
        ReplacePointtoComma()
        TextBox335.Text = t
    End Sub
    Private Sub TextBox337_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox337.LostFocus
        t = TextBox337.Text
        ReplacePointtoComma()
        TextBox337.Text = t
    End Sub
    Private Sub TextBox338_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox338.LostFocus
        t = TextBox338.Text
        ReplacePointtoComma()
        TextBox338.Text = t
    End Sub
    Private Sub TextBox340_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox340.LostFocus
        t = TextBox340.Text
        ReplacePointtoComma()
        TextBox340.Text = t
    End Sub
    Private Sub TextBox341_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox341.LostFocus
        t = TextBox341.Text
        ReplacePointtoComma()
        TextBox341.Text = t
    End Sub
    Private Sub TextBox343_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox343.LostFocus
        t = TextBox343.Text
        ReplacePointtoComma()
        TextBox343.Text = t
    End Sub
    Private Sub TextBox344_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox344.LostFocus
        t = TextBox344.Text
        ReplacePointtoComma()
        TextBox344.Text = t
    End Sub
    Private Sub TextBox346_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox346.LostFocus
        t = TextBox346.Text
        ReplacePointtoComma()
        TextBox346.Text = t
    End Sub
    Private Sub TextBox347_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox347.LostFocus
        t = TextBox347.Text
        ReplacePointtoComma()
        TextBox347.Text = t
    End Sub
    ''' <summary>
    ''' TextBox363 and TextBox364 close this run. As with every box here, text that never loses
    ''' focus, for example a box the user types into and never leaves, keeps its characters exactly
    ''' as typed.
    ''' </summary>
    Private Sub TextBox363_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox363.LostFocus
        t = TextBox363.Text
        ReplacePointtoComma()
        TextBox363.Text = t
    End Sub
    Private Sub TextBox364_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox364.LostFocus
        t = TextBox364.Text
        ReplacePointtoComma()
        TextBox364.Text = t
    End Sub
    ''' <summary>
    ''' Tests CheckState and not Checked, so an Indeterminate state counts as off and disables
    ''' ComboBox25 and Label460. The handler runs only on a change, so until CheckBox14 first
    ''' changes, both controls keep the Enabled value they had at load.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.CheckState = CheckState.Checked Then
            ComboBox25.Enabled = True
            Label460.Enabled = True
        Else
            ComboBox25.Enabled = False
            Label460.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' TextBox69 uses the same round trip through t, as do TextBox380 to TextBox391 below.
    ''' </summary>
    Private Sub TextBox69_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox69.LostFocus
        t = TextBox69.Text
        ReplacePointtoComma()
        TextBox69.Text = t
    End Sub
    Private Sub TextBox380_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox380.LostFocus
        t = TextBox380.Text
        ReplacePointtoComma()
        TextBox380.Text = t
    End Sub
    Private Sub TextBox381_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox381.LostFocus
        t = TextBox381.Text
        ReplacePointtoComma()
        TextBox381.Text = t
    End Sub
    Private Sub TextBox382_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox382.LostFocus
        t = TextBox382.Text
        ReplacePointtoComma()
        TextBox382.Text = t
    End Sub
    Private Sub TextBox383_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox383.LostFocus
        t = TextBox383.Text
        ReplacePointtoComma()
        TextBox383.Text = t
    End Sub
    Private Sub TextBox384_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox384.LostFocus
        t = TextBox384.Text
        ReplacePointtoComma()
        TextBox384.Text = t
    End Sub
    Private Sub TextBox385_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox385.LostFocus
        t = TextBox385.Text
        ReplacePointtoComma()
        TextBox385.Text = t
    End Sub
    Private Sub TextBox386_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox386.LostFocus
        t = TextBox386.Text
        ReplacePointtoComma()
        TextBox386.Text = t
    End Sub
    Private Sub TextBox387_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox387.LostFocus
        t = TextBox387.Text
        ReplacePointtoComma()
        TextBox387.Text = t
    End Sub
    Private Sub TextBox388_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox388.LostFocus
        t = TextBox388.Text
        ReplacePointtoComma()
        TextBox388.Text = t
    End Sub
    Private Sub TextBox389_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox389.LostFocus
        t = TextBox389.Text
        ReplacePointtoComma()
        TextBox389.Text = t
    End Sub
    Private Sub TextBox390_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox390.LostFocus
        t = TextBox390.Text
        ReplacePointtoComma()
        TextBox390.Text = t
    End Sub
    ''' <summary>
    ''' With this and every other box, a value written into Text by code rather than typed is not
    ''' rewritten until the box later gains and then loses focus.
    ''' </summary>
    Private Sub TextBox391_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox391.LostFocus
        t = TextBox391.Text
        ReplacePointtoComma()
        TextBox391.Text = t
    End Sub
    ''' <summary>
    ''' Hides Panel165 and brings up the start page: Panel12 is visible, Button16 is enabled, and
    ''' the other page panels are hidden with their buttons disabled. Which menu items it enables
    ''' depends on flag_PRIVETRO, which the key comparison below may have just cleared, so that
    ''' comparison has to stay before the If at the end.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button56.Click
        ' Compaction works on privetro.mdb in the current folder, the file ConnettiAccess opened.
        ' A failure only shows a message and the method carries on, so the start page below is set
        ' up whether or not compaction worked.
        If db.CompattaDbAccess(CurDir()) = False Then
            MsgBox("Errore nella compattazione del Database!", MsgBoxStyle.Critical, "PRIVETRO")
        End If
        Panel165.Visible = False
        ' Only an exact match with TextBox183 switches flag_PRIVETRO to False. This method never sets
        ' it back to True, so a non-matching key leaves the flag as it was.
        If TextBox183.Text = "UNLOCK_KEY_PLACEHOLDER" Then
            flag_PRIVETRO = False
            ' Label6 and ComboBox2 are shown only on a match; a key that does not match neither
            ' shows nor hides them.
            Label6.Visible = True
            ComboBox2.Visible = True
        End If
        ' Label465 and Button11 are shown on every path through this method, whatever the
        ' compaction and key results.
        Label465.Visible = True
        Button11.Visible = True
        'Pagina iniziale
        Button16.Enabled = True
        Button62.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = False
        Panel12.Visible = True
        Panel13.Visible = False
        Panel8.Visible = False
        Panel33.Visible = False
        Panel128.Visible = False
        ' With the flag False, GroupBox73 is hidden, MenuItem1 is enabled, and MenuItem20,
        ' MenuItem13, MenuItem24 and Button8 are disabled; MenuItem9 is not touched in this
        ' branch.
        If flag_PRIVETRO = False Then
            GroupBox73.Visible = False
            MenuItem1.Enabled = True
            MenuItem20.Enabled = False
            MenuItem13.Enabled = False
            MenuItem24.Enabled = False
            Button8.Enabled = False
        Else
            ' With the flag True, MenuItem9 is also enabled, but GroupBox73 and Button8 keep their
            ' current state, so hiding or disabling done by an earlier False pass is not undone
            ' here.
            MenuItem1.Enabled = True
            MenuItem13.Enabled = True
            MenuItem9.Enabled = True
            MenuItem20.Enabled = True
            MenuItem24.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Shows Panel19 and hides Panel18 and Panel16, the reverse of Button160 for Panel19 and
    ''' Panel18. Of the six text boxes both handlers set, only TextBox24 stays visible here, and
    ''' Button21 and Button24 get the opposite enabled states to those Button160 gives them. It
    ''' enables six menu items and disables none, so any of them that were disabled come back once
    ''' this runs.
    ''' </summary>
    Private Sub Button161_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button161.Click
        Panel19.Visible = True
        Panel18.Visible = False
        Panel16.Visible = False
        Button21.Enabled = True
        Button24.Enabled = False
        TextBox46.Visible = False
        TextBox24.Visible = True
        TextBox49.Visible = False
        TextBox50.Visible = False
        TextBox462.Visible = False
        TextBox465.Visible = False
        MenuItem12.Enabled = True
        MenuItem2.Enabled = True
        MenuItem23.Enabled = True
        MenuItem22.Enabled = True
        MenuItem21.Enabled = True
        MenuItem26.Enabled = True
    End Sub
    ''' <summary>
    ''' Shows Panel18, with TextBox46 as the only visible one of the six text boxes Button161 also
    ''' sets. Label114 is made visible with empty text, which clears whatever it showed before.
    ''' </summary>
    Private Sub Button160_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button160.Click
        Panel19.Visible = False
        Panel18.Visible = True
        Panel16.Visible = False
        Button25.Enabled = False
        Button21.Enabled = False
        Button24.Enabled = True
        TextBox46.Visible = True
        TextBox24.Visible = False
        TextBox49.Visible = False
        TextBox50.Visible = False
        TextBox462.Visible = False
        TextBox465.Visible = False
        ' Button1 is hidden here, as it is in Button163.
        Button1.Visible = False
        Label114.Visible = True
        Label114.Text = ""
    End Sub

    Private Sub Button162_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button162.Click
        ' Panel13 becomes the only page panel shown and Button62 the only enabled page button.
        ' Unlike Button56, this leaves Panel128, the menus and flag_PRIVETRO as they are.
        Button62.Enabled = True
        Button16.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = False
        Panel13.Visible = True
        Panel12.Visible = False
        Panel8.Visible = False
        Panel33.Visible = False
        Button45.Visible = False
    End Sub

    ''' <summary>
    ''' MouseMove fires again and again while the cursor moves across Button162, so the hint is
    ''' rewritten on each move. The text tells the user that the button goes back to Energia
    ''' Primaria, and it stays in Label571 until Panel33_MouseMove clears it.
    ''' </summary>
    Private Sub Button162_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button162.MouseMove
        Label571.Visible = True
        Label571.Text = "Premere il pulsante per tornare a Energia Primaria"
    End Sub
    ''' <summary>
    ''' Button8 shares Label571 with Button162, so the hint shows whichever button the cursor last
    ''' moved over. Button56 disables Button8 when flag_PRIVETRO is False, and a disabled control
    ''' raises no MouseMove, so in that state this hint cannot appear.
    ''' </summary>
    Private Sub Button8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button8.MouseMove
        Label571.Visible = True
        Label571.Text = "Premere il pulsante per passare a Certificazione Energetica"
    End Sub
    ''' <summary>
    ''' MouseMove goes to the control under the cursor, so this runs only over Panel33's own
    ''' surface. While the cursor stays on a button the hint remains, and it is cleared and hidden
    ''' as soon as the cursor reaches bare panel.
    ''' </summary>
    Private Sub Panel33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel33.MouseMove
        Label571.Text = ""
        Label571.Visible = False
    End Sub
    ''' <summary>
    ''' Shows Panel29, hides Panel55, and swaps Button45 for Button163, so the button that goes back
    ''' is offered instead of the one that goes forward, going by their hint texts. Label113 is made
    ''' visible but emptied, ready for the hints from Button163_MouseMove and Button45_MouseMove.
    ''' TextBox392 is the only one of its three text boxes left visible, and Button32 is the only
    ''' one of the three buttons left enabled.
    ''' </summary>
    Private Sub Button166_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button166.Click
        Panel29.Visible = True
        Panel55.Visible = False
        Button32.Enabled = True
        Button30.Enabled = False
        Button156.Enabled = False
        Button45.Visible = False
        Button163.Visible = True
        Label113.Visible = True
        Label113.Text = ""
        TextBox392.Visible = True
        TextBox463.Visible = False
        TextBox464.Visible = False
    End Sub

    Private Sub Button163_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button163.Click
        ' This returns to the start page with the same page buttons and panels as Button56. It
        ' leaves Panel128, the menus and flag_PRIVETRO unchanged and also hides Button1.
        Button16.Enabled = True
        Button62.Enabled = False
        Button3.Enabled = False
        Button6.Enabled = False
        Panel12.Visible = True
        Panel13.Visible = False
        Panel8.Visible = False
        Panel33.Visible = False
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Uses the same hint scheme as Label571, but on Label113. The text says the button goes back
    ''' to Fabbisogno Energetico, and Panel13_MouseMove clears it.
    ''' </summary>
    Private Sub Button163_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button163.MouseMove
        Label113.Visible = True
        Label113.Text = "Premere il pulsante per tornare a Fabbisogno Energetico"
    End Sub
    ''' <summary>
    ''' Button162 and Button166 both hide Button45, and a hidden control gets no MouseMove, so this
    ''' hint appears only after Button45 has been made visible again.
    ''' </summary>
    Private Sub Button45_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button45.MouseMove
        Label113.Visible = True
        Label113.Text = "Premere il pulsante per passare a Tipo di Approvvigionamento"
    End Sub
    ''' <summary>
    ''' Button162 shows Panel13 and Button163 hides it, so this clearing handler can run only while
    ''' Panel13 is visible and the cursor is over its bare surface.
    ''' </summary>
    Private Sub Panel13_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel13.MouseMove
        Label113.Text = ""
        Label113.Visible = False
    End Sub

End Class
