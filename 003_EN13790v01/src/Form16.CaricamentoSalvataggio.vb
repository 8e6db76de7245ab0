' Lets the user view and edit the Allegato_E section of the building held in
' Module2.edificio_selezionato, one form control per stored field. On load, each boolean field
' sets the Checked state of a RadioButton or CheckBox and each text field fills a TextBox. Button1
' reverses the same mapping: it first rewrites every apostrophe in TextBox1 through TextBox50 as a
' backtick, then copies all control values back into the fields, saves the whole building through
' Module2.db.SalvaEdificio, closes the form and shows Module2.mainform again. The form keeps no
' state of its own; the shared Module2.edificio_selezionato object is the only link between the
' two handlers, so it must refer to a building before the form loads, or the first field access
' throws a NullReferenceException.
Partial Public Class Form16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event and only fills controls from the stored object. User edits
    ''' reach edificio_selezionato only through Button1_Click, because nothing else in this class
    ''' writes the fields back.
    ''' </summary>
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Forces the width to 744 pixels and keeps the current height, so only the horizontal size
        ' set by the designer is overridden.
        Me.Size = New System.Drawing.Size(744, Me.Size.Height)

        ' RadioButton1 and RadioButton2 carry _1a and _1b. If radio buttons share a container,
        ' WinForms unchecks the others when one is set Checked, so if two fields in the same group
        ' were both stored True, the one assigned later in this sequence would be the one left
        ' checked.
        RadioButton1.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1a
        TextBox1.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1aa
        TextBox2.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ab
        TextBox3.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ac
        ' The controls are not paired with fields in numeric order: TextBox6 holds _1ad, TextBox5
        ' holds _1ae and TextBox4 holds _1af. The save handler uses exactly the same pairing, so
        ' any change here must be repeated there, or values would move between fields on every
        ' load and save cycle.
        TextBox6.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ad
        TextBox5.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ae
        TextBox4.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1af
        ' RadioButton3, 4 and 5 hold _1ag, _1ah and _1ai. As with all radio buttons here, a False
        ' field only clears the button and does not select another one.
        RadioButton3.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ag
        RadioButton4.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ah
        RadioButton5.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ai
        RadioButton2.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1b
        ' _1ba to _1bc are paired in reverse order: TextBox9, TextBox8, TextBox7.
        TextBox9.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ba
        TextBox8.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1bb
        TextBox7.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1bc
        ' _1c is text, unlike _1a and _1b, which are booleans. _1d and _1e then return to radio
        ' buttons, RadioButton8 and RadioButton7.
        TextBox10.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1c
        RadioButton8.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1d
        RadioButton7.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1e
        ' Section 2 is seven text fields, _2a to _2g. Within each group of four and three the text
        ' boxes run backwards: TextBox14 to TextBox11, then TextBox17 to TextBox15.
        TextBox14.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2a
        TextBox13.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2b
        TextBox12.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2c
        TextBox11.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2d
        TextBox17.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2e
        TextBox16.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2f
        TextBox15.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2g
        ' Section 3 mixes independent check boxes with text and radio fields. Check boxes do not
        ' affect one another, so each of these booleans is restored exactly as stored, whatever
        ' the others hold.
        CheckBox1.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3a
        CheckBox2.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3b
        CheckBox3.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3c
        CheckBox4.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3d
        ' _3e to _3g go to TextBox24, 23 and 22, again in descending order, and _3m to _3o below
        ' go to TextBox20, 19 and 18.
        TextBox24.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3e
        TextBox23.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3f
        TextBox22.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3g
        CheckBox15.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3h
        CheckBox16.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3i
        CheckBox8.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3j
        CheckBox7.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3k
        CheckBox6.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3l
        TextBox20.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3m
        TextBox19.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3n
        TextBox18.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3o
        CheckBox18.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3p
        CheckBox17.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3q
        CheckBox20.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3r
        CheckBox19.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3s
        CheckBox22.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3t
        CheckBox21.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3u
        CheckBox23.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3v
        ' Fields with a "bis" or "tris" suffix, such as _3vbis, are extra text or boolean entries
        ' placed after the field they extend. They are mapped one-to-one like the rest.
        TextBox21.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3vbis
        CheckBox27.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3w
        CheckBox26.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3x
        CheckBox25.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3y
        CheckBox24.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3z
        TextBox25.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3zbis
        ' _3aa to _3ai alternate between check boxes and text boxes. The text boxes are again not
        ' in field order: _3af to _3ah use TextBox31, 30 and 29.
        CheckBox28.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aa
        TextBox26.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ab
        TextBox27.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ac
        CheckBox29.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ad
        TextBox28.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ae
        TextBox31.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3af
        TextBox30.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ag
        TextBox29.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ah
        TextBox34.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ai
        CheckBox10.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aj
        CheckBox9.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ak
        CheckBox5.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3al
        TextBox35.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3albis
        TextBox33.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3am
        TextBox32.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3an
        TextBox36.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ao
        TextBox37.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ap
        ' RadioButton22 to RadioButton29 carry _3aq to _3aw in pairs whose button numbers run
        ' downward (23 then 22, 26 then 25, 28 then 27). Each pair can only express the exclusive
        ' choice WinForms enforces if the two buttons share a container.
        RadioButton23.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aq
        RadioButton22.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ar
        RadioButton26.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3as
        RadioButton25.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3at
        RadioButton28.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3au
        RadioButton27.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3av
        RadioButton29.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aw
        TextBox38.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3awbis
        ' _3ax, _3ay, _3aybis and _3aytris are four check boxes: CheckBox13, 12, 11 and 14.
        CheckBox13.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ax
        CheckBox12.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ay
        CheckBox11.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aybis
        CheckBox14.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aytris
        TextBox41.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3az
        TextBox40.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ba
        ' _3babis and _3batris use TextBox48 and TextBox49, which are numbered far from their
        ' neighbours TextBox41 and TextBox40.
        TextBox48.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3babis
        TextBox49.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3batris
        ' _3bb to _3bg interleave radio buttons and text. _3bc and _3bf are read from TextBox39
        ' and TextBox42 between them.
        RadioButton31.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bb
        TextBox39.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bc
        RadioButton30.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bd
        RadioButton33.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3be
        TextBox42.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bf
        RadioButton32.Checked = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bg
        ' Sections 4 to 7 each have one text field, _4a to _7a in TextBox43 to TextBox46. Section
        ' 8 has two, _8a in TextBox47 and _8b in TextBox50.
        TextBox43.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._4a
        TextBox44.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._5a
        TextBox45.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._6a
        TextBox46.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._7a
        TextBox47.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._8a
        TextBox50.Text = EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._8b

    End Sub

    ''' <summary>
    ''' Order matters. First the text is rewritten, then the rewritten values are stored, then the
    ''' building is saved, and only after that is the form closed. Stored values therefore never
    ''' contain an apostrophe.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Replace from Microsoft.VisualBasic substitutes every apostrophe in the text. For
        ' example, a user entry of l'edificio becomes l`edificio. The change is written back into
        ' the text box, so the user sees it. The load handler does not reverse it, so the backtick
        ' is what appears next time.
        TextBox1.Text = Replace(TextBox1.Text, "'", "`")
        TextBox2.Text = Replace(TextBox2.Text, "'", "`")
        TextBox3.Text = Replace(TextBox3.Text, "'", "`")
        TextBox4.Text = Replace(TextBox4.Text, "'", "`")
        TextBox6.Text = Replace(TextBox6.Text, "'", "`")
        TextBox5.Text = Replace(TextBox5.Text, "'", "`")
        TextBox10.Text = Replace(TextBox10.Text, "'", "`")
        TextBox9.Text = Replace(TextBox9.Text, "'", "`")
        TextBox8.Text = Replace(TextBox8.Text, "'", "`")
        TextBox7.Text = Replace(TextBox7.Text, "'", "`")
        ' TextBox11 to TextBox42 are processed in ascending order here, independent of the order
        ' used for the field mapping. Only the set of boxes matters, and every box from TextBox1
        ' to TextBox50 is covered exactly once across these lines.
        TextBox11.Text = Replace(TextBox11.Text, "'", "`")
        TextBox12.Text = Replace(TextBox12.Text, "'", "`")
        TextBox13.Text = Replace(TextBox13.Text, "'", "`")
        TextBox14.Text = Replace(TextBox14.Text, "'", "`")
        TextBox15.Text = Replace(TextBox15.Text, "'", "`")
        TextBox16.Text = Replace(TextBox16.Text, "'", "`")
        TextBox17.Text = Replace(TextBox17.Text, "'", "`")
        TextBox18.Text = Replace(TextBox18.Text, "'", "`")
        TextBox19.Text = Replace(TextBox19.Text, "'", "`")
        TextBox20.Text = Replace(TextBox20.Text, "'", "`")
        TextBox21.Text = Replace(TextBox21.Text, "'", "`")
        TextBox22.Text = Replace(TextBox22.Text, "'", "`")
        TextBox23.Text = Replace(TextBox23.Text, "'", "`")
        TextBox24.Text = Replace(TextBox24.Text, "'", "`")
        TextBox25.Text = Replace(TextBox25.Text, "'", "`")
        TextBox26.Text = Replace(TextBox26.Text, "'", "`")
        TextBox27.Text = Replace(TextBox27.Text, "'", "`")
        TextBox28.Text = Replace(TextBox28.Text, "'", "`")
        TextBox29.Text = Replace(TextBox29.Text, "'", "`")
        TextBox30.Text = Replace(TextBox30.Text, "'", "`")
        TextBox31.Text = Replace(TextBox31.Text, "'", "`")
        TextBox32.Text = Replace(TextBox32.Text, "'", "`")
        TextBox33.Text = Replace(TextBox33.Text, "'", "`")
        TextBox34.Text = Replace(TextBox34.Text, "'", "`")
        TextBox35.Text = Replace(TextBox35.Text, "'", "`")
        TextBox36.Text = Replace(TextBox36.Text, "'", "`")
        TextBox37.Text = Replace(TextBox37.Text, "'", "`")
        TextBox38.Text = Replace(TextBox38.Text, "'", "`")
        TextBox39.Text = Replace(TextBox39.Text, "'", "`")
        TextBox40.Text = Replace(TextBox40.Text, "'", "`")
        TextBox41.Text = Replace(TextBox41.Text, "'", "`")
        TextBox42.Text = Replace(TextBox42.Text, "'", "`")

        ' TextBox43 to TextBox47 hold the single fields of sections 4 to 7 and _8a.
        TextBox43.Text = Replace(TextBox43.Text, "'", "`")
        TextBox44.Text = Replace(TextBox44.Text, "'", "`")
        TextBox45.Text = Replace(TextBox45.Text, "'", "`")
        TextBox46.Text = Replace(TextBox46.Text, "'", "`")
        TextBox47.Text = Replace(TextBox47.Text, "'", "`")

        ' TextBox48 and TextBox49 are the _3babis and _3batris boxes, and TextBox50 is _8b. They
        ' are handled last but need the same rewrite before storing.
        TextBox48.Text = Replace(TextBox48.Text, "'", "`")
        TextBox49.Text = Replace(TextBox49.Text, "'", "`")
        TextBox50.Text = Replace(TextBox50.Text, "'", "`")

        ' The write-back must come after the Replace calls. Reading TextBox.Text before them would
        ' store the original apostrophes. Each line mirrors the pairing in Form16_Load, including
        ' the out-of-order controls such as TextBox6 for _1ad and TextBox4 for _1af.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1a = RadioButton1.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1aa = TextBox1.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ab = TextBox2.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ac = TextBox3.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ad = TextBox6.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ae = TextBox5.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1af = TextBox4.Text
        ' Radio button states are stored separately for each button. When one of RadioButton3, 4
        ' or 5 is selected, WinForms has already cleared the others in its container, so at most
        ' one of _1ag, _1ah and _1ai becomes True in that case.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ag = RadioButton3.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ah = RadioButton4.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ai = RadioButton5.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1b = RadioButton2.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1ba = TextBox9.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1bb = TextBox8.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1bc = TextBox7.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1c = TextBox10.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1d = RadioButton8.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._1e = RadioButton7.Checked
        ' The section 2 text fields are read back from TextBox14 to TextBox11 and TextBox17 to
        ' TextBox15, matching the load order.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2a = TextBox14.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2b = TextBox13.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2c = TextBox12.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2d = TextBox11.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2e = TextBox17.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2f = TextBox16.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._2g = TextBox15.Text
        ' Each check box is stored as its own boolean, so any combination of _3a to _3d can be
        ' True at once.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3a = CheckBox1.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3b = CheckBox2.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3c = CheckBox3.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3d = CheckBox4.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3e = TextBox24.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3f = TextBox23.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3g = TextBox22.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3h = CheckBox15.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3i = CheckBox16.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3j = CheckBox8.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3k = CheckBox7.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3l = CheckBox6.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3m = TextBox20.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3n = TextBox19.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3o = TextBox18.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3p = CheckBox18.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3q = CheckBox17.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3r = CheckBox20.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3s = CheckBox19.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3t = CheckBox22.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3u = CheckBox21.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3v = CheckBox23.Checked
        ' The "bis" fields are saved alongside their base fields so the extra text stays attached
        ' to the same item.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3vbis = TextBox21.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3w = CheckBox27.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3x = CheckBox26.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3y = CheckBox25.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3z = CheckBox24.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3zbis = TextBox25.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aa = CheckBox28.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ab = TextBox26.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ac = TextBox27.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ad = CheckBox29.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ae = TextBox28.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3af = TextBox31.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ag = TextBox30.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ah = TextBox29.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ai = TextBox34.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aj = CheckBox10.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ak = CheckBox9.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3al = CheckBox5.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3albis = TextBox35.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3am = TextBox33.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3an = TextBox32.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ao = TextBox36.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ap = TextBox37.Text
        ' The radio pairs for _3aq to _3aw are saved as independent booleans. Two buttons left
        ' unselected are both stored False.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aq = RadioButton23.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ar = RadioButton22.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3as = RadioButton26.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3at = RadioButton25.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3au = RadioButton28.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3av = RadioButton27.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aw = RadioButton29.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3awbis = TextBox38.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ax = CheckBox13.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ay = CheckBox12.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aybis = CheckBox11.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3aytris = CheckBox14.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3az = TextBox41.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3ba = TextBox40.Text
        ' _3babis and _3batris are read from TextBox48 and TextBox49, matching the load handler.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3babis = TextBox48.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3batris = TextBox49.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bb = RadioButton31.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bc = TextBox39.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bd = RadioButton30.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3be = RadioButton33.Checked
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bf = TextBox42.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._3bg = RadioButton32.Checked

        ' Sections 4 to 8 are copied last. _8b comes from TextBox50, not from a box next to
        ' TextBox47.
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._4a = TextBox43.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._5a = TextBox44.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._6a = TextBox45.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._7a = TextBox46.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._8a = TextBox47.Text
        EN_13790_v_01.Module2.edificio_selezionato.Allegato_E._8b = TextBox50.Text
        ' SalvaEdificio receives the whole edificio_selezionato object after every field has been
        ' updated, so a single call saves all of Allegato_E together with the rest of the
        ' building. The form is closed only after this call returns.
        EN_13790_v_01.Module2.db.SalvaEdificio(EN_13790_v_01.Module2.edificio_selezionato)
        ' Closing ends the dialog, so the main window works again.
        Me.Close()
        ' The main window is reached through Module2.mainform.
        EN_13790_v_01.Module2.mainform.Visible = True
    End Sub
End Class
