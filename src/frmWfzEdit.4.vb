Partial Public Class frmWfzEdit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out and fills the dialog when it opens. The globals wftj, openFileName, AppPath and
    ''' lstIndex are all read here and none is checked, so they must be set before the form is
    ''' shown.
    ''' </summary>
    Private Sub frmWfzEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' str holds one saved record. str1 holds its comma-separated fields in file order, with
        ' every Q field first and every Z field after them.
        Dim str, str1() As String
        ' The path is built by plain string concatenation, so AppPath has to end with a backslash
        ' or the folder name runs into the last segment.
        str = getTxt(AppPath & "参数文件\" & openFileName & "\左幅挖方参数.txt", lstIndex)
        ' Split keeps each field exactly as written, surrounding spaces included, and nothing is
        ' parsed as a number, so the boxes show the raw file text. A record with fewer fields than
        ' the chosen branch reads raises IndexOutOfRangeException out of Load. Any fields past
        ' that count are ignored.
        str1 = Split(str, ",")
        ' wftj picks the layout. For a value n from 2 to 10, each of the Q and Z sides shows 3n
        ' text boxes, and the record must hold 6n fields: Q at indexes 0 to 3n-1, Z at 3n to 6n-1.
        ' Every other value, 1 included, goes to the Else branch.
        If wftj = 2 Then
            ' Rows are 22 pixels apart. Extra Q labels hang off Label5 and extra Q boxes hang off
            ' txtWfzEditQpo, each column from its own anchor, so moving only one anchor in the
            ' designer shifts only that column. Neither anchor is moved in this handler.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Fields after the first trio follow one placement rule. The Q box holding field i,
            ' for any i of 3 or more, sits 22 × (i − 2) below txtWfzEditQpo, and its label sits
            ' the same distance below Label5. Qgo holds field 3, so it lands 22 × 1 = 22 pixels
            ' down. In the n = 10 branch, Qpz holds field 29 and lands at 22 × 27 = 594.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            ' This handler only ever sets Visible to True. Rows a branch does not reach keep the
            ' visibility they had before Load.
            labWfzEditQgo.Visible = True
            ' Both assignments run inside Load, before the form is first drawn, so setting Top
            ' before or after Visible gives the same final screen. Neither line reads the other
            ' control, so the four lines of a row can be put in any order.
            txtWfzEditQgo.Visible = True

            ' The second row of this trio holds field 4, so it sits 22 × (4 − 2) = 44 pixels below
            ' both anchors.
            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            ' Field 5 gives 22 × 3 = 66. The box is spelled txtWfzEditqpt with a lowercase q,
            ' while its label is labWfzEditQpt. Visual Basic ignores case in names, so both
            ' spellings name the same control. A case-sensitive text search for one spelling will
            ' still miss the other.
            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True


            ' The Z header labels follow the last Q row, so these lines read labWfzEditQpt.Top and
            ' must run after it is set. With n = 2 the last Q row is 66 below Label5, which puts
            ' Label19 132 below it.
            Label18.Top = labWfzEditQpt.Top + 22
            ' The three header labels sit 22, 44 and 66 below the last Q label. The three base Z
            ' boxes just below take the same offsets from the last Q box. So Label18 lines up with
            ' txtWfzEditZd, Label21 with txtWfzEditZko and Label19 with txtWfzEditZpo, just as
            ' Label5 lines up with txtWfzEditQpo on the Q side.
            Label21.Top = labWfzEditQpt.Top + 44
            ' The last Q row always sits 22 × (3n − 3) below Label5. Label19 therefore ends at 22
            ' × (3n − 3) + 66 = 66n below Label5. Every later branch keeps that sum; the n = 3
            ' branch, for example, puts Label19 198 below Label5.
            Label19.Top = labWfzEditQpt.Top + 66

            ' Same rule for the boxes: they read txtWfzEditqpt.Top, so this step must follow the Q
            ' box placement.
            txtWfzEditZd.Top = txtWfzEditqpt.Top + 22
            ' Zd lands one 22-pixel row below the last Q box, so the box column runs on with no
            ' blank row between the Q and Z sides. Zko and Zpo follow at two and three rows down.
            txtWfzEditZko.Top = txtWfzEditqpt.Top + 44
            ' txtWfzEditZpo ends 66n below txtWfzEditQpo, just as Label19 ends 66n below Label5 in
            ' the label column. Every extra Z box is measured from txtWfzEditZpo, so this one line
            ' moves the whole Z box column for this branch.
            txtWfzEditZpo.Top = txtWfzEditqpt.Top + 66

            ' Each level past the first adds one trio of rows, in the order g, k, p as the control
            ' names spell it. Z rows hang off Label19 and txtWfzEditZpo, which were moved just
            ' above. If these lines ran first, they would use the positions those controls had
            ' before they were moved.
            labWfzEditZgo.Top = Label19.Top + 22
            ' Z rows use the Q rule with a shifted index. The Z box holding field i sits 22 × (i −
            ' 3n − 2) below txtWfzEditZpo. For n = 2, Zgo holds field 9, which gives 9 − 6 − 2 = 1
            ' row, or 22 pixels.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            ' Zkt holds field 10, which gives 10 − 6 − 2 = 2 rows, or 44 pixels below Zpo.
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            ' Zpt holds field 11 and is the last Z row for n = 2, three rows or 66 pixels below
            ' Zpo. The buttons that follow are placed one row past it.
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True


            ' The buttons sit one row below the last Z row, at 22 × (3n − 2) below Label19; for n
            ' = 2 that is 88. This handler changes no size or scroll setting of the form.
            butWfzEditOk.Top = Label19.Top + 88
            ' Cancel is placed from the text-box column with 3 extra pixels, while Ok is placed
            ' from the label column without them. Both offsets have to change together if a row is
            ' added.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 88 + 3


            ' n = 2 reads 12 fields: Q at 0 to 5, Z at 6 to 11.
            txtWfzEditQd.Text = str1(0)
            ' The first trio of fields fills the three base Q boxes, which are named d, ko and po
            ' rather than g, k and p. Every branch fills these three boxes from fields 0 to 2, the
            ' Else branch included.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            ' The Z block starts at index 3n = 6. Each Z box reads the index of its Q twin plus 6;
            ' for example Qgo is at 3 and Zgo at 9.
            txtWfzEditZd.Text = str1(6)
            ' Text is assigned in field order only after all layout is done, so a short record
            ' stops partway through. For example, with 11 fields for n = 2, every row is already
            ' placed and made visible, and every box through Zkt (field 10) is filled. Then
            ' reading str1(11) for Zpt raises the exception.
            txtWfzEditZko.Text = str1(7)
            txtWfzEditZpo.Text = str1(8)
            txtWfzEditZgo.Text = str1(9)
            txtWfzEditZkt.Text = str1(10)
            txtWfzEditZpt.Text = str1(11)
        ElseIf wftj = 3 Then
            ' n = 3 adds six Q rows at offsets 22 through 132. The first three match the n = 2
            ' branch exactly.
            labWfzEditQgo.Top = Label5.Top + 22
            ' The first three Q rows are repeated word for word in every branch from n = 2 up. No
            ' branch calls another or shares a helper. A change to the spacing or anchor of any
            ' row must therefore be made in each branch that places that row.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            ' Third-level trio: Qgt, Qks, Qps, at 88, 110 and 132.
            labWfzEditQgt.Top = Label5.Top + 88
            ' Qgt holds field 6, so it sits 22 × (6 − 2) = 88 below the anchors, one row past Qpt.
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            ' Qks holds field 7, which gives 22 × 5 = 110.
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            ' Qps holds field 8, which gives 22 × 6 = 132. It is the last Q row for n = 3.
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True


            ' The last Q row here is Qps at 132, so the Z header labels are measured from
            ' labWfzEditQps rather than labWfzEditQpt.
            Label18.Top = labWfzEditQps.Top + 22
            ' Label18 and Label21 land 154 and 176 below Label5, that is 132 + 22 and 132 + 44.
            ' Label19 lands at 198, which is 66 × 3, as the general rule gives.
            Label21.Top = labWfzEditQps.Top + 44
            Label19.Top = labWfzEditQps.Top + 66

            ' The Z boxes follow txtWfzEditQps for the same reason; both columns must name the
            ' same last row.
            txtWfzEditZd.Top = txtWfzEditQps.Top + 22
            ' As a worked example, take Label5.Top as 100 and txtWfzEditQpo.Top as 97. Then Zd
            ' goes to 97 + 132 + 22 = 251, and Label18 goes to 100 + 154 = 254. Whatever gap the
            ' two anchors have in the designer carries straight through to the Z side.
            txtWfzEditZko.Top = txtWfzEditQps.Top + 44
            txtWfzEditZpo.Top = txtWfzEditQps.Top + 66

            ' Z rows repeat the Q offsets from the new Label19 position, 22 through 132.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 3 the Z block starts at field 9. Zgo holds field 12, so it sits 12 − 9 − 2 =
            ' 1 row below txtWfzEditZpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            ' Zgt holds field 15, which gives 15 − 9 − 2 = 4 rows, or 88 pixels. That matches
            ' where Qgt sits on the Q side.
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True

            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            ' Zps holds field 17, the last field read for n = 3. It sits six rows down, 132 below
            ' Zpo, and the buttons go one row further, at 154.
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True


            ' 22 × (9 − 2) = 154, one row below the last Z row at 132.
            butWfzEditOk.Top = Label19.Top + 154
            ' Cancel sits at Zpo + 157 and Ok at Label19 + 154. Zpo and Label19 are both 66n below
            ' their own anchors. So Cancel always ends (txtWfzEditQpo.Top − Label5.Top) + 3 pixels
            ' below Ok, the same gap for every n.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 154 + 3


            ' n = 3 reads 18 fields, 0 to 17.
            txtWfzEditQd.Text = str1(0)
            ' The start of the Z block, 3n, moves with wftj. If this record were read with wftj =
            ' 2, field 6, which fills Qgt here, would go into txtWfzEditZd. So wftj has to match
            ' the level count the record was written with.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            ' The Z block starts at 3n = 9; Zps at 17 mirrors Qps at 8.
            txtWfzEditZd.Text = str1(9)
            ' Zko reads field 10, one past the Z start at 9, just as Qko reads field 1, one past
            ' the Q start at 0.
            txtWfzEditZko.Text = str1(10)
            txtWfzEditZpo.Text = str1(11)
            txtWfzEditZgo.Text = str1(12)
            txtWfzEditZkt.Text = str1(13)
            txtWfzEditZpt.Text = str1(14)
            txtWfzEditZgt.Text = str1(15)
            txtWfzEditZks.Text = str1(16)
            txtWfzEditZps.Text = str1(17)

        ElseIf wftj = 4 Then
            ' n = 4 adds nine Q rows, at 22 through 198.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Rows Qgo through Qps repeat the n = 3 positions exactly. Only the fourth trio that
            ' follows is new in this branch.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            ' Fourth-level trio: Qgs, Qkf, Qpf, at 154, 176 and 198.
            labWfzEditQgs.Top = Label5.Top + 154
            ' Qgs holds field 9, which gives 22 × (9 − 2) = 154.
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            ' Qkf holds field 10, which gives 22 × 8 = 176.
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            ' Qpf holds field 11, which gives 22 × 9 = 198. It is the last Q row for n = 4, so the
            ' Z headers are measured from it.
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True


            ' Measured from labWfzEditQpf at 198, the last Q row for four levels.
            Label18.Top = labWfzEditQpf.Top + 22
            ' Label21 ends 198 + 44 = 242 below Label5. Label19 ends at 264, which is 66 × 4.
            Label21.Top = labWfzEditQpf.Top + 44
            Label19.Top = labWfzEditQpf.Top + 66

            ' The boxes follow txtWfzEditQpf, which was placed just above.
            txtWfzEditZd.Top = txtWfzEditQpf.Top + 22
            ' txtWfzEditZpo lands 264 below txtWfzEditQpo, the same distance Label19 moves below
            ' Label5, so the two columns stay in step.
            txtWfzEditZko.Top = txtWfzEditQpf.Top + 44
            txtWfzEditZpo.Top = txtWfzEditQpf.Top + 66

            ' Nine Z rows, at 22 through 198 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 4 the Z block starts at field 12. Zgo holds field 15, so it sits 15 − 12 − 2
            ' = 1 row below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            ' Zgs holds field 21, which gives 21 − 12 − 2 = 7 rows, or 154 pixels.
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            ' Zpf holds field 23 and sits nine rows, or 198 pixels, below Zpo. It is the last Z
            ' row for n = 4, and the buttons go one row past it at 220.
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            ' 22 × (12 − 2) = 220.
            butWfzEditOk.Top = Label19.Top + 220
            ' Measured from Label5, Ok ends 264 + 220 = 484 pixels down. That matches the general
            ' value 132n − 44 for n = 4.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 220 + 3


            ' n = 4 reads 24 fields, 0 to 23.
            txtWfzEditQd.Text = str1(0)
            ' Twelve Q fields, 0 to 11, fill the Q column from top to bottom in the same order as
            ' the rows placed above.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            ' The Z block starts at 3n = 12; Zpf at 23 mirrors Qpf at 11.
            txtWfzEditZd.Text = str1(12)
            ' Take a 20-field record for n = 4. It fills every box through Zks, which reads field
            ' 19. Reading str1(20) for Zps then raises the exception, so this handler writes
            ' nothing into Zps through Zpf.
            txtWfzEditZko.Text = str1(13)
            txtWfzEditZpo.Text = str1(14)
            txtWfzEditZgo.Text = str1(15)
            txtWfzEditZkt.Text = str1(16)
            txtWfzEditZpt.Text = str1(17)
            txtWfzEditZgt.Text = str1(18)
            txtWfzEditZks.Text = str1(19)
            txtWfzEditZps.Text = str1(20)
            txtWfzEditZgs.Text = str1(21)
            txtWfzEditZkf.Text = str1(22)
            txtWfzEditZpf.Text = str1(23)

        ElseIf wftj = 5 Then
            ' n = 5 adds twelve Q rows, at 22 through 264.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Each branch lists every row from Qgo onward, not only its new trio. The branches are
            ' alternatives in one If chain, and exactly one of them runs per Load.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            ' Fifth-level trio: Qgf, Qkv, Qpv, at 220, 242 and 264.
            labWfzEditQgf.Top = Label5.Top + 220
            ' Qgf holds field 12, which gives 22 × (12 − 2) = 220.
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            ' Qkv holds field 13, which gives 22 × 11 = 242.
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            ' Qpv holds field 14, which gives 22 × 12 = 264. It is the last Q row for n = 5.
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True


            ' Measured from labWfzEditQpv at 264.
            Label18.Top = labWfzEditQpv.Top + 22
            ' Label18 and Label21 end 286 and 308 below Label5. Label19 ends at 330, which is 66 ×
            ' 5.
            Label21.Top = labWfzEditQpv.Top + 44
            Label19.Top = labWfzEditQpv.Top + 66

            ' The boxes follow txtWfzEditQpv.
            txtWfzEditZd.Top = txtWfzEditQpv.Top + 22
            txtWfzEditZko.Top = txtWfzEditQpv.Top + 44
            ' Zpo ends 330 below txtWfzEditQpo. All twelve extra Z boxes below are measured from
            ' that position.
            txtWfzEditZpo.Top = txtWfzEditQpv.Top + 66

            ' Twelve Z rows, at 22 through 264 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 5 the Z block starts at field 15. Zgo holds field 18, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            ' Zgf holds field 27, which gives 27 − 15 − 2 = 10 rows, or 220 pixels.
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            ' Zpv holds field 29 and sits twelve rows down, at 264. Ok and Cancel follow one row
            ' lower, at 286.
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True


            ' 22 × (15 − 2) = 286.
            butWfzEditOk.Top = Label19.Top + 286
            ' Ok ends 330 + 286 = 616 below Label5, which is 132 × 5 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 286 + 3


            ' n = 5 reads 30 fields, 0 to 29.
            txtWfzEditQd.Text = str1(0)
            ' Fields 0 to 14 fill the Q column. Field i goes to the box placed 22 × (i − 2) below
            ' the anchor, for every i of 3 or more.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            ' The Z block starts at 3n = 15; Zpv at 29 mirrors Qpv at 14.
            txtWfzEditZd.Text = str1(15)
            ' Fields 15 to 29 fill the Z column. The record needs at least 30 fields, or reading
            ' str1(29) raises the exception.
            txtWfzEditZko.Text = str1(16)
            txtWfzEditZpo.Text = str1(17)
            txtWfzEditZgo.Text = str1(18)
            txtWfzEditZkt.Text = str1(19)
            txtWfzEditZpt.Text = str1(20)
            txtWfzEditZgt.Text = str1(21)
            txtWfzEditZks.Text = str1(22)
            txtWfzEditZps.Text = str1(23)
            txtWfzEditZgs.Text = str1(24)
            txtWfzEditZkf.Text = str1(25)
            txtWfzEditZpf.Text = str1(26)
            txtWfzEditZgf.Text = str1(27)
            txtWfzEditZkv.Text = str1(28)
            txtWfzEditZpv.Text = str1(29)

        ElseIf wftj = 6 Then
            ' n = 6 adds fifteen Q rows, at 22 through 330.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Rows Qgo through Qpv match the n = 5 branch exactly. Only the sixth trio below is
            ' new.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            labWfzEditQgf.Top = Label5.Top + 220
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True

            ' Sixth-level trio: Qgv, Qkx, Qpx, at 286, 308 and 330.
            labWfzEditQgv.Top = Label5.Top + 286
            ' Qgv holds field 15, which gives 22 × 13 = 286.
            txtWfzEditQgv.Top = txtWfzEditQpo.Top + 286
            labWfzEditQgv.Visible = True
            txtWfzEditQgv.Visible = True

            labWfzEditQkx.Top = Label5.Top + 308
            ' Qkx holds field 16, which gives 22 × 14 = 308.
            txtWfzEditQkx.Top = txtWfzEditQpo.Top + 308
            labWfzEditQkx.Visible = True
            txtWfzEditQkx.Visible = True

            labWfzEditQpx.Top = Label5.Top + 330
            ' Qpx holds field 17, which gives 22 × 15 = 330. It is the last Q row for n = 6.
            txtWfzEditQpx.Top = txtWfzEditQpo.Top + 330
            labWfzEditQpx.Visible = True
            txtWfzEditQpx.Visible = True


            ' Measured from labWfzEditQpx at 330.
            Label18.Top = labWfzEditQpx.Top + 22
            ' Label19 ends 330 + 66 = 396 below Label5, which is 66 × 6.
            Label21.Top = labWfzEditQpx.Top + 44
            Label19.Top = labWfzEditQpx.Top + 66

            ' The boxes follow txtWfzEditQpx.
            txtWfzEditZd.Top = txtWfzEditQpx.Top + 22
            txtWfzEditZko.Top = txtWfzEditQpx.Top + 44
            ' Zpo ends 396 below txtWfzEditQpo, matching Label19's offset in the label column.
            txtWfzEditZpo.Top = txtWfzEditQpx.Top + 66

            ' Fifteen Z rows, at 22 through 330 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 6 the Z block starts at field 18. Zgo holds field 21, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True

            labWfzEditZgv.Top = Label19.Top + 286
            ' Zgv holds field 33, which gives 33 − 18 − 2 = 13 rows, or 286 pixels, matching Qgv.
            txtWfzEditZgv.Top = txtWfzEditZpo.Top + 286
            labWfzEditZgv.Visible = True
            txtWfzEditZgv.Visible = True

            labWfzEditZkx.Top = Label19.Top + 308
            txtWfzEditZkx.Top = txtWfzEditZpo.Top + 308
            labWfzEditZkx.Visible = True
            txtWfzEditZkx.Visible = True

            labWfzEditZpx.Top = Label19.Top + 330
            ' Zpx holds field 35, the last field read for n = 6. It sits fifteen rows, or 330
            ' pixels, below Zpo.
            txtWfzEditZpx.Top = txtWfzEditZpo.Top + 330
            labWfzEditZpx.Visible = True
            txtWfzEditZpx.Visible = True

            ' 22 × (18 − 2) = 352.
            butWfzEditOk.Top = Label19.Top + 352
            ' Ok ends 396 + 352 = 748 below Label5, which is 132 × 6 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 352 + 3


            ' n = 6 reads 36 fields, 0 to 35.
            txtWfzEditQd.Text = str1(0)
            ' In this branch each Q field and its Z twin are 3n = 18 indexes apart. For example,
            ' Qgv reads field 15 and Zgv reads field 33.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            txtWfzEditQgv.Text = str1(15)
            txtWfzEditQkx.Text = str1(16)
            txtWfzEditQpx.Text = str1(17)

            ' The Z block starts at 3n = 18; Zpx at 35 mirrors Qpx at 17.
            txtWfzEditZd.Text = str1(18)
            ' Zko reads field 19, one past the Z start at 18.
            txtWfzEditZko.Text = str1(19)
            txtWfzEditZpo.Text = str1(20)
            txtWfzEditZgo.Text = str1(21)
            txtWfzEditZkt.Text = str1(22)
            txtWfzEditZpt.Text = str1(23)
            txtWfzEditZgt.Text = str1(24)
            txtWfzEditZks.Text = str1(25)
            txtWfzEditZps.Text = str1(26)
            txtWfzEditZgs.Text = str1(27)
            txtWfzEditZkf.Text = str1(28)
            txtWfzEditZpf.Text = str1(29)
            txtWfzEditZgf.Text = str1(30)
            txtWfzEditZkv.Text = str1(31)
            txtWfzEditZpv.Text = str1(32)
            txtWfzEditZgv.Text = str1(33)
            txtWfzEditZkx.Text = str1(34)
            txtWfzEditZpx.Text = str1(35)

        ElseIf wftj = 7 Then
            ' n = 7 adds eighteen Q rows, at 22 through 396.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Rows Qgo through Qpx repeat the n = 6 positions. Only the seventh trio is new.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            labWfzEditQgf.Top = Label5.Top + 220
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True

            labWfzEditQgv.Top = Label5.Top + 286
            txtWfzEditQgv.Top = txtWfzEditQpo.Top + 286
            labWfzEditQgv.Visible = True
            txtWfzEditQgv.Visible = True

            labWfzEditQkx.Top = Label5.Top + 308
            txtWfzEditQkx.Top = txtWfzEditQpo.Top + 308
            labWfzEditQkx.Visible = True
            txtWfzEditQkx.Visible = True

            labWfzEditQpx.Top = Label5.Top + 330
            txtWfzEditQpx.Top = txtWfzEditQpo.Top + 330
            labWfzEditQpx.Visible = True
            txtWfzEditQpx.Visible = True

            ' Seventh-level trio: Qgx, Qke, Qpe, at 352, 374 and 396.
            labWfzEditQgx.Top = Label5.Top + 352
            ' Qgx holds field 18, which gives 22 × 16 = 352.
            txtWfzEditQgx.Top = txtWfzEditQpo.Top + 352
            labWfzEditQgx.Visible = True
            txtWfzEditQgx.Visible = True

            labWfzEditQke.Top = Label5.Top + 374
            ' Qke holds field 19, which gives 22 × 17 = 374.
            txtWfzEditQke.Top = txtWfzEditQpo.Top + 374
            labWfzEditQke.Visible = True
            txtWfzEditQke.Visible = True

            labWfzEditQpe.Top = Label5.Top + 396
            ' Qpe holds field 20, which gives 22 × 18 = 396. It is the last Q row for n = 7.
            txtWfzEditQpe.Top = txtWfzEditQpo.Top + 396
            labWfzEditQpe.Visible = True
            txtWfzEditQpe.Visible = True


            ' Measured from labWfzEditQpe at 396.
            Label18.Top = labWfzEditQpe.Top + 22
            ' Label19 ends 396 + 66 = 462 below Label5, which is 66 × 7.
            Label21.Top = labWfzEditQpe.Top + 44
            Label19.Top = labWfzEditQpe.Top + 66

            ' The boxes follow txtWfzEditQpe.
            txtWfzEditZd.Top = txtWfzEditQpe.Top + 22
            txtWfzEditZko.Top = txtWfzEditQpe.Top + 44
            ' Zpo ends 462 below txtWfzEditQpo.
            txtWfzEditZpo.Top = txtWfzEditQpe.Top + 66

            ' Eighteen Z rows, at 22 through 396 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 7 the Z block starts at field 21. Zgo holds field 24, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True

            labWfzEditZgv.Top = Label19.Top + 286
            txtWfzEditZgv.Top = txtWfzEditZpo.Top + 286
            labWfzEditZgv.Visible = True
            txtWfzEditZgv.Visible = True

            labWfzEditZkx.Top = Label19.Top + 308
            txtWfzEditZkx.Top = txtWfzEditZpo.Top + 308
            labWfzEditZkx.Visible = True
            txtWfzEditZkx.Visible = True

            labWfzEditZpx.Top = Label19.Top + 330
            txtWfzEditZpx.Top = txtWfzEditZpo.Top + 330
            labWfzEditZpx.Visible = True
            txtWfzEditZpx.Visible = True

            labWfzEditZgx.Top = Label19.Top + 352
            ' Zgx holds field 39, which gives 39 − 21 − 2 = 16 rows, or 352 pixels.
            txtWfzEditZgx.Top = txtWfzEditZpo.Top + 352
            labWfzEditZgx.Visible = True
            txtWfzEditZgx.Visible = True

            labWfzEditZke.Top = Label19.Top + 374
            txtWfzEditZke.Top = txtWfzEditZpo.Top + 374
            labWfzEditZke.Visible = True
            txtWfzEditZke.Visible = True

            labWfzEditZpe.Top = Label19.Top + 396
            ' Zpe holds field 41 and sits eighteen rows down, at 396. It is the last Z row for n =
            ' 7.
            txtWfzEditZpe.Top = txtWfzEditZpo.Top + 396
            labWfzEditZpe.Visible = True
            txtWfzEditZpe.Visible = True

            ' 22 × (21 − 2) = 418.
            butWfzEditOk.Top = Label19.Top + 418
            ' Ok ends 462 + 418 = 880 below Label5, which is 132 × 7 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 418 + 3


            ' n = 7 reads 42 fields, 0 to 41.
            txtWfzEditQd.Text = str1(0)
            ' Forty-two fields are read in all. A record ending at field 40 fills every box
            ' through Zke, then stops when it reads str1(41) for Zpe.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            txtWfzEditQgv.Text = str1(15)
            txtWfzEditQkx.Text = str1(16)
            txtWfzEditQpx.Text = str1(17)
            txtWfzEditQgx.Text = str1(18)
            txtWfzEditQke.Text = str1(19)
            txtWfzEditQpe.Text = str1(20)

            ' The Z block starts at 3n = 21; Zpe at 41 mirrors Qpe at 20.
            txtWfzEditZd.Text = str1(21)
            ' Zko reads field 22, one past the Z start at 21.
            txtWfzEditZko.Text = str1(22)
            txtWfzEditZpo.Text = str1(23)
            txtWfzEditZgo.Text = str1(24)
            txtWfzEditZkt.Text = str1(25)
            txtWfzEditZpt.Text = str1(26)
            txtWfzEditZgt.Text = str1(27)
            txtWfzEditZks.Text = str1(28)
            txtWfzEditZps.Text = str1(29)
            txtWfzEditZgs.Text = str1(30)
            txtWfzEditZkf.Text = str1(31)
            txtWfzEditZpf.Text = str1(32)
            txtWfzEditZgf.Text = str1(33)
            txtWfzEditZkv.Text = str1(34)
            txtWfzEditZpv.Text = str1(35)
            txtWfzEditZgv.Text = str1(36)
            txtWfzEditZkx.Text = str1(37)
            txtWfzEditZpx.Text = str1(38)
            txtWfzEditZgx.Text = str1(39)
            txtWfzEditZke.Text = str1(40)
            txtWfzEditZpe.Text = str1(41)

        ElseIf wftj = 8 Then
            ' n = 8 adds twenty-one Q rows, at 22 through 462.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Rows Qgo through Qpe repeat the n = 7 positions. Only the eighth trio is new.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            labWfzEditQgf.Top = Label5.Top + 220
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True

            labWfzEditQgv.Top = Label5.Top + 286
            txtWfzEditQgv.Top = txtWfzEditQpo.Top + 286
            labWfzEditQgv.Visible = True
            txtWfzEditQgv.Visible = True

            labWfzEditQkx.Top = Label5.Top + 308
            txtWfzEditQkx.Top = txtWfzEditQpo.Top + 308
            labWfzEditQkx.Visible = True
            txtWfzEditQkx.Visible = True

            labWfzEditQpx.Top = Label5.Top + 330
            txtWfzEditQpx.Top = txtWfzEditQpo.Top + 330
            labWfzEditQpx.Visible = True
            txtWfzEditQpx.Visible = True

            labWfzEditQgx.Top = Label5.Top + 352
            txtWfzEditQgx.Top = txtWfzEditQpo.Top + 352
            labWfzEditQgx.Visible = True
            txtWfzEditQgx.Visible = True

            labWfzEditQke.Top = Label5.Top + 374
            txtWfzEditQke.Top = txtWfzEditQpo.Top + 374
            labWfzEditQke.Visible = True
            txtWfzEditQke.Visible = True

            labWfzEditQpe.Top = Label5.Top + 396
            txtWfzEditQpe.Top = txtWfzEditQpo.Top + 396
            labWfzEditQpe.Visible = True
            txtWfzEditQpe.Visible = True

            ' Eighth-level trio: Qge, Qkh, Qph, at 418, 440 and 462.
            labWfzEditQge.Top = Label5.Top + 418
            ' Qge holds field 21, which gives 22 × 19 = 418.
            txtWfzEditQge.Top = txtWfzEditQpo.Top + 418
            labWfzEditQge.Visible = True
            txtWfzEditQge.Visible = True

            labWfzEditQkh.Top = Label5.Top + 440
            ' Qkh holds field 22, which gives 22 × 20 = 440.
            txtWfzEditQkh.Top = txtWfzEditQpo.Top + 440
            labWfzEditQkh.Visible = True
            txtWfzEditQkh.Visible = True

            labWfzEditQph.Top = Label5.Top + 462
            ' Qph holds field 23, which gives 22 × 21 = 462. It is the last Q row for n = 8.
            txtWfzEditQph.Top = txtWfzEditQpo.Top + 462
            labWfzEditQph.Visible = True
            txtWfzEditQph.Visible = True


            ' Measured from labWfzEditQph at 462.
            Label18.Top = labWfzEditQph.Top + 22
            ' Label19 ends 462 + 66 = 528 below Label5, which is 66 × 8.
            Label21.Top = labWfzEditQph.Top + 44
            Label19.Top = labWfzEditQph.Top + 66

            ' The boxes follow txtWfzEditQph.
            txtWfzEditZd.Top = txtWfzEditQph.Top + 22
            txtWfzEditZko.Top = txtWfzEditQph.Top + 44
            ' Zpo ends 528 below txtWfzEditQpo, in step with Label19.
            txtWfzEditZpo.Top = txtWfzEditQph.Top + 66

            ' Twenty-one Z rows, at 22 through 462 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 8 the Z block starts at field 24. Zgo holds field 27, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True

            labWfzEditZgv.Top = Label19.Top + 286
            txtWfzEditZgv.Top = txtWfzEditZpo.Top + 286
            labWfzEditZgv.Visible = True
            txtWfzEditZgv.Visible = True

            labWfzEditZkx.Top = Label19.Top + 308
            txtWfzEditZkx.Top = txtWfzEditZpo.Top + 308
            labWfzEditZkx.Visible = True
            txtWfzEditZkx.Visible = True

            labWfzEditZpx.Top = Label19.Top + 330
            txtWfzEditZpx.Top = txtWfzEditZpo.Top + 330
            labWfzEditZpx.Visible = True
            txtWfzEditZpx.Visible = True

            labWfzEditZgx.Top = Label19.Top + 352
            txtWfzEditZgx.Top = txtWfzEditZpo.Top + 352
            labWfzEditZgx.Visible = True
            txtWfzEditZgx.Visible = True

            labWfzEditZke.Top = Label19.Top + 374
            txtWfzEditZke.Top = txtWfzEditZpo.Top + 374
            labWfzEditZke.Visible = True
            txtWfzEditZke.Visible = True

            labWfzEditZpe.Top = Label19.Top + 396
            txtWfzEditZpe.Top = txtWfzEditZpo.Top + 396
            labWfzEditZpe.Visible = True
            txtWfzEditZpe.Visible = True

            labWfzEditZge.Top = Label19.Top + 418
            ' Zge holds field 45, which gives 45 − 24 − 2 = 19 rows, or 418 pixels.
            txtWfzEditZge.Top = txtWfzEditZpo.Top + 418
            labWfzEditZge.Visible = True
            txtWfzEditZge.Visible = True

            labWfzEditZkh.Top = Label19.Top + 440
            txtWfzEditZkh.Top = txtWfzEditZpo.Top + 440
            labWfzEditZkh.Visible = True
            txtWfzEditZkh.Visible = True

            labWfzEditZph.Top = Label19.Top + 462
            ' Zph holds field 47 and sits twenty-one rows down, at 462. It is the last Z row for n
            ' = 8.
            txtWfzEditZph.Top = txtWfzEditZpo.Top + 462
            labWfzEditZph.Visible = True
            txtWfzEditZph.Visible = True

            ' 22 × (24 − 2) = 484.
            butWfzEditOk.Top = Label19.Top + 484
            ' Ok ends 528 + 484 = 1012 below Label5, which is 132 × 8 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 484 + 3


            ' n = 8 reads 48 fields, 0 to 47.
            txtWfzEditQd.Text = str1(0)
            ' Forty-eight fields, 0 to 47, are read. The record needs at least that many, or the
            ' first missing index raises the exception.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            txtWfzEditQgv.Text = str1(15)
            txtWfzEditQkx.Text = str1(16)
            txtWfzEditQpx.Text = str1(17)
            txtWfzEditQgx.Text = str1(18)
            txtWfzEditQke.Text = str1(19)
            txtWfzEditQpe.Text = str1(20)
            txtWfzEditQge.Text = str1(21)
            txtWfzEditQkh.Text = str1(22)
            txtWfzEditQph.Text = str1(23)

            ' The Z block starts at 3n = 24; Zph at 47 mirrors Qph at 23.
            txtWfzEditZd.Text = str1(24)
            ' Zko reads field 25, one past the Z start at 24.
            txtWfzEditZko.Text = str1(25)
            txtWfzEditZpo.Text = str1(26)
            txtWfzEditZgo.Text = str1(27)
            txtWfzEditZkt.Text = str1(28)
            txtWfzEditZpt.Text = str1(29)
            txtWfzEditZgt.Text = str1(30)
            txtWfzEditZks.Text = str1(31)
            txtWfzEditZps.Text = str1(32)
            txtWfzEditZgs.Text = str1(33)
            txtWfzEditZkf.Text = str1(34)
            txtWfzEditZpf.Text = str1(35)
            txtWfzEditZgf.Text = str1(36)
            txtWfzEditZkv.Text = str1(37)
            txtWfzEditZpv.Text = str1(38)
            txtWfzEditZgv.Text = str1(39)
            txtWfzEditZkx.Text = str1(40)
            txtWfzEditZpx.Text = str1(41)
            txtWfzEditZgx.Text = str1(42)
            txtWfzEditZke.Text = str1(43)
            txtWfzEditZpe.Text = str1(44)
            txtWfzEditZge.Text = str1(45)
            txtWfzEditZkh.Text = str1(46)
            txtWfzEditZph.Text = str1(47)


        ElseIf wftj = 9 Then
            ' n = 9 adds twenty-four Q rows, at 22 through 528.
            labWfzEditQgo.Top = Label5.Top + 22
            ' Rows Qgo through Qph repeat the n = 8 positions. Only the ninth trio is new.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            labWfzEditQgf.Top = Label5.Top + 220
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True

            labWfzEditQgv.Top = Label5.Top + 286
            txtWfzEditQgv.Top = txtWfzEditQpo.Top + 286
            labWfzEditQgv.Visible = True
            txtWfzEditQgv.Visible = True

            labWfzEditQkx.Top = Label5.Top + 308
            txtWfzEditQkx.Top = txtWfzEditQpo.Top + 308
            labWfzEditQkx.Visible = True
            txtWfzEditQkx.Visible = True

            labWfzEditQpx.Top = Label5.Top + 330
            txtWfzEditQpx.Top = txtWfzEditQpo.Top + 330
            labWfzEditQpx.Visible = True
            txtWfzEditQpx.Visible = True

            labWfzEditQgx.Top = Label5.Top + 352
            txtWfzEditQgx.Top = txtWfzEditQpo.Top + 352
            labWfzEditQgx.Visible = True
            txtWfzEditQgx.Visible = True

            labWfzEditQke.Top = Label5.Top + 374
            txtWfzEditQke.Top = txtWfzEditQpo.Top + 374
            labWfzEditQke.Visible = True
            txtWfzEditQke.Visible = True

            labWfzEditQpe.Top = Label5.Top + 396
            txtWfzEditQpe.Top = txtWfzEditQpo.Top + 396
            labWfzEditQpe.Visible = True
            txtWfzEditQpe.Visible = True

            labWfzEditQge.Top = Label5.Top + 418
            txtWfzEditQge.Top = txtWfzEditQpo.Top + 418
            labWfzEditQge.Visible = True
            txtWfzEditQge.Visible = True

            labWfzEditQkh.Top = Label5.Top + 440
            txtWfzEditQkh.Top = txtWfzEditQpo.Top + 440
            labWfzEditQkh.Visible = True
            txtWfzEditQkh.Visible = True

            labWfzEditQph.Top = Label5.Top + 462
            txtWfzEditQph.Top = txtWfzEditQpo.Top + 462
            labWfzEditQph.Visible = True
            txtWfzEditQph.Visible = True

            ' Ninth-level trio: Qgh, Qkn, Qpn, at 484, 506 and 528.
            labWfzEditQgh.Top = Label5.Top + 484
            ' Qgh holds field 24, which gives 22 × 22 = 484.
            txtWfzEditQgh.Top = txtWfzEditQpo.Top + 484
            labWfzEditQgh.Visible = True
            txtWfzEditQgh.Visible = True

            labWfzEditQkn.Top = Label5.Top + 506
            ' Qkn holds field 25, which gives 22 × 23 = 506.
            txtWfzEditQkn.Top = txtWfzEditQpo.Top + 506
            labWfzEditQkn.Visible = True
            txtWfzEditQkn.Visible = True

            labWfzEditQpn.Top = Label5.Top + 528
            ' Qpn holds field 26, which gives 22 × 24 = 528. It is the last Q row for n = 9.
            txtWfzEditQpn.Top = txtWfzEditQpo.Top + 528
            labWfzEditQpn.Visible = True
            txtWfzEditQpn.Visible = True


            ' Measured from labWfzEditQpn at 528.
            Label18.Top = labWfzEditQpn.Top + 22
            ' Label19 ends 528 + 66 = 594 below Label5, which is 66 × 9.
            Label21.Top = labWfzEditQpn.Top + 44
            Label19.Top = labWfzEditQpn.Top + 66

            ' The boxes follow txtWfzEditQpn.
            txtWfzEditZd.Top = txtWfzEditQpn.Top + 22
            txtWfzEditZko.Top = txtWfzEditQpn.Top + 44
            ' Zpo ends 594 below txtWfzEditQpo.
            txtWfzEditZpo.Top = txtWfzEditQpn.Top + 66

            ' Twenty-four Z rows, at 22 through 528 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 9 the Z block starts at field 27. Zgo holds field 30, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True

            labWfzEditZgv.Top = Label19.Top + 286
            txtWfzEditZgv.Top = txtWfzEditZpo.Top + 286
            labWfzEditZgv.Visible = True
            txtWfzEditZgv.Visible = True

            labWfzEditZkx.Top = Label19.Top + 308
            txtWfzEditZkx.Top = txtWfzEditZpo.Top + 308
            labWfzEditZkx.Visible = True
            txtWfzEditZkx.Visible = True

            labWfzEditZpx.Top = Label19.Top + 330
            txtWfzEditZpx.Top = txtWfzEditZpo.Top + 330
            labWfzEditZpx.Visible = True
            txtWfzEditZpx.Visible = True

            labWfzEditZgx.Top = Label19.Top + 352
            txtWfzEditZgx.Top = txtWfzEditZpo.Top + 352
            labWfzEditZgx.Visible = True
            txtWfzEditZgx.Visible = True

            labWfzEditZke.Top = Label19.Top + 374
            txtWfzEditZke.Top = txtWfzEditZpo.Top + 374
            labWfzEditZke.Visible = True
            txtWfzEditZke.Visible = True

            labWfzEditZpe.Top = Label19.Top + 396
            txtWfzEditZpe.Top = txtWfzEditZpo.Top + 396
            labWfzEditZpe.Visible = True
            txtWfzEditZpe.Visible = True

            labWfzEditZge.Top = Label19.Top + 418
            txtWfzEditZge.Top = txtWfzEditZpo.Top + 418
            labWfzEditZge.Visible = True
            txtWfzEditZge.Visible = True

            labWfzEditZkh.Top = Label19.Top + 440
            txtWfzEditZkh.Top = txtWfzEditZpo.Top + 440
            labWfzEditZkh.Visible = True
            txtWfzEditZkh.Visible = True

            labWfzEditZph.Top = Label19.Top + 462
            txtWfzEditZph.Top = txtWfzEditZpo.Top + 462
            labWfzEditZph.Visible = True
            txtWfzEditZph.Visible = True

            labWfzEditZgh.Top = Label19.Top + 484
            ' Zgh holds field 51, which gives 51 − 27 − 2 = 22 rows, or 484 pixels.
            txtWfzEditZgh.Top = txtWfzEditZpo.Top + 484
            labWfzEditZgh.Visible = True
            txtWfzEditZgh.Visible = True

            labWfzEditZkn.Top = Label19.Top + 506
            txtWfzEditZkn.Top = txtWfzEditZpo.Top + 506
            labWfzEditZkn.Visible = True
            txtWfzEditZkn.Visible = True

            labWfzEditZpn.Top = Label19.Top + 528
            ' Zpn holds field 53 and sits twenty-four rows down, at 528. It is the last Z row for
            ' n = 9.
            txtWfzEditZpn.Top = txtWfzEditZpo.Top + 528
            labWfzEditZpn.Visible = True
            txtWfzEditZpn.Visible = True

            ' 22 × (27 − 2) = 550.
            butWfzEditOk.Top = Label19.Top + 550
            ' Ok ends 594 + 550 = 1144 below Label5, which is 132 × 9 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 550 + 3

            ' n = 9 reads 54 fields, 0 to 53.
            txtWfzEditQd.Text = str1(0)
            ' Fifty-four fields, 0 to 53, are read. Q fields 0 to 26 come first, in row order.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            txtWfzEditQgv.Text = str1(15)
            txtWfzEditQkx.Text = str1(16)
            txtWfzEditQpx.Text = str1(17)
            txtWfzEditQgx.Text = str1(18)
            txtWfzEditQke.Text = str1(19)
            txtWfzEditQpe.Text = str1(20)
            txtWfzEditQge.Text = str1(21)
            txtWfzEditQkh.Text = str1(22)
            txtWfzEditQph.Text = str1(23)
            txtWfzEditQgh.Text = str1(24)
            txtWfzEditQkn.Text = str1(25)
            txtWfzEditQpn.Text = str1(26)

            ' The Z block starts at 3n = 27; Zpn at 53 mirrors Qpn at 26.
            txtWfzEditZd.Text = str1(27)
            ' Zko reads field 28, one past the Z start at 27.
            txtWfzEditZko.Text = str1(28)
            txtWfzEditZpo.Text = str1(29)
            txtWfzEditZgo.Text = str1(30)
            txtWfzEditZkt.Text = str1(31)
            txtWfzEditZpt.Text = str1(32)
            txtWfzEditZgt.Text = str1(33)
            txtWfzEditZks.Text = str1(34)
            txtWfzEditZps.Text = str1(35)
            txtWfzEditZgs.Text = str1(36)
            txtWfzEditZkf.Text = str1(37)
            txtWfzEditZpf.Text = str1(38)
            txtWfzEditZgf.Text = str1(39)
            txtWfzEditZkv.Text = str1(40)
            txtWfzEditZpv.Text = str1(41)
            txtWfzEditZgv.Text = str1(42)
            txtWfzEditZkx.Text = str1(43)
            txtWfzEditZpx.Text = str1(44)
            txtWfzEditZgx.Text = str1(45)
            txtWfzEditZke.Text = str1(46)
            txtWfzEditZpe.Text = str1(47)
            txtWfzEditZge.Text = str1(48)
            txtWfzEditZkh.Text = str1(49)
            txtWfzEditZph.Text = str1(50)
            txtWfzEditZgh.Text = str1(51)
            txtWfzEditZkn.Text = str1(52)
            txtWfzEditZpn.Text = str1(53)

        ElseIf wftj = 10 Then
            ' n = 10 is the largest layout handled: thirty Q boxes in total, with twenty-seven
            ' extra rows at 22 through 594.
            labWfzEditQgo.Top = Label5.Top + 22
            ' After the first trio, the trio names run go/kt/pt, gt/ks/ps, gs/kf/pf, gf/kv/pv,
            ' gv/kx/px, gx/ke/pe, ge/kh/ph, gh/kn/pn and gn/kz/pz. Each trio's g box takes the
            ' final letter of the previous trio's k and p boxes. That pattern lets a reader place
            ' a level's row from its control name.
            txtWfzEditQgo.Top = txtWfzEditQpo.Top + 22
            labWfzEditQgo.Visible = True
            txtWfzEditQgo.Visible = True

            labWfzEditQkt.Top = Label5.Top + 44
            txtWfzEditQkt.Top = txtWfzEditQpo.Top + 44
            labWfzEditQkt.Visible = True
            txtWfzEditQkt.Visible = True

            labWfzEditQpt.Top = Label5.Top + 66
            txtWfzEditqpt.Top = txtWfzEditQpo.Top + 66
            labWfzEditQpt.Visible = True
            txtWfzEditqpt.Visible = True

            labWfzEditQgt.Top = Label5.Top + 88
            txtWfzEditQgt.Top = txtWfzEditQpo.Top + 88
            labWfzEditQgt.Visible = True
            txtWfzEditQgt.Visible = True

            labWfzEditQks.Top = Label5.Top + 110
            txtWfzEditQks.Top = txtWfzEditQpo.Top + 110
            labWfzEditQks.Visible = True
            txtWfzEditQks.Visible = True

            labWfzEditQps.Top = Label5.Top + 132
            txtWfzEditQps.Top = txtWfzEditQpo.Top + 132
            labWfzEditQps.Visible = True
            txtWfzEditQps.Visible = True

            labWfzEditQgs.Top = Label5.Top + 154
            txtWfzEditQgs.Top = txtWfzEditQpo.Top + 154
            labWfzEditQgs.Visible = True
            txtWfzEditQgs.Visible = True

            labWfzEditQkf.Top = Label5.Top + 176
            txtWfzEditQkf.Top = txtWfzEditQpo.Top + 176
            labWfzEditQkf.Visible = True
            txtWfzEditQkf.Visible = True

            labWfzEditQpf.Top = Label5.Top + 198
            txtWfzEditQpf.Top = txtWfzEditQpo.Top + 198
            labWfzEditQpf.Visible = True
            txtWfzEditQpf.Visible = True

            labWfzEditQgf.Top = Label5.Top + 220
            txtWfzEditQgf.Top = txtWfzEditQpo.Top + 220
            labWfzEditQgf.Visible = True
            txtWfzEditQgf.Visible = True

            labWfzEditQkv.Top = Label5.Top + 242
            txtWfzEditQkv.Top = txtWfzEditQpo.Top + 242
            labWfzEditQkv.Visible = True
            txtWfzEditQkv.Visible = True

            labWfzEditQpv.Top = Label5.Top + 264
            txtWfzEditQpv.Top = txtWfzEditQpo.Top + 264
            labWfzEditQpv.Visible = True
            txtWfzEditQpv.Visible = True

            labWfzEditQgv.Top = Label5.Top + 286
            txtWfzEditQgv.Top = txtWfzEditQpo.Top + 286
            labWfzEditQgv.Visible = True
            txtWfzEditQgv.Visible = True

            labWfzEditQkx.Top = Label5.Top + 308
            txtWfzEditQkx.Top = txtWfzEditQpo.Top + 308
            labWfzEditQkx.Visible = True
            txtWfzEditQkx.Visible = True

            labWfzEditQpx.Top = Label5.Top + 330
            txtWfzEditQpx.Top = txtWfzEditQpo.Top + 330
            labWfzEditQpx.Visible = True
            txtWfzEditQpx.Visible = True

            labWfzEditQgx.Top = Label5.Top + 352
            txtWfzEditQgx.Top = txtWfzEditQpo.Top + 352
            labWfzEditQgx.Visible = True
            txtWfzEditQgx.Visible = True

            labWfzEditQke.Top = Label5.Top + 374
            txtWfzEditQke.Top = txtWfzEditQpo.Top + 374
            labWfzEditQke.Visible = True
            txtWfzEditQke.Visible = True

            labWfzEditQpe.Top = Label5.Top + 396
            txtWfzEditQpe.Top = txtWfzEditQpo.Top + 396
            labWfzEditQpe.Visible = True
            txtWfzEditQpe.Visible = True

            labWfzEditQge.Top = Label5.Top + 418
            txtWfzEditQge.Top = txtWfzEditQpo.Top + 418
            labWfzEditQge.Visible = True
            txtWfzEditQge.Visible = True

            labWfzEditQkh.Top = Label5.Top + 440
            txtWfzEditQkh.Top = txtWfzEditQpo.Top + 440
            labWfzEditQkh.Visible = True
            txtWfzEditQkh.Visible = True

            labWfzEditQph.Top = Label5.Top + 462
            txtWfzEditQph.Top = txtWfzEditQpo.Top + 462
            labWfzEditQph.Visible = True
            txtWfzEditQph.Visible = True

            labWfzEditQgh.Top = Label5.Top + 484
            txtWfzEditQgh.Top = txtWfzEditQpo.Top + 484
            labWfzEditQgh.Visible = True
            txtWfzEditQgh.Visible = True

            labWfzEditQkn.Top = Label5.Top + 506
            txtWfzEditQkn.Top = txtWfzEditQpo.Top + 506
            labWfzEditQkn.Visible = True
            txtWfzEditQkn.Visible = True

            labWfzEditQpn.Top = Label5.Top + 528
            txtWfzEditQpn.Top = txtWfzEditQpo.Top + 528
            labWfzEditQpn.Visible = True
            txtWfzEditQpn.Visible = True

            ' Tenth-level trio: Qgn, Qkz, Qpz, at 550, 572 and 594.
            labWfzEditQgn.Top = Label5.Top + 550
            ' Qgn holds field 27, which gives 22 × 25 = 550.
            txtWfzEditQgn.Top = txtWfzEditQpo.Top + 550
            labWfzEditQgn.Visible = True
            txtWfzEditQgn.Visible = True

            labWfzEditQkz.Top = Label5.Top + 572
            ' Qkz holds field 28, which gives 22 × 26 = 572.
            txtWfzEditQkz.Top = txtWfzEditQpo.Top + 572
            labWfzEditQkz.Visible = True
            txtWfzEditQkz.Visible = True

            labWfzEditQpz.Top = Label5.Top + 594
            ' Qpz holds field 29, which gives 22 × 27 = 594. It is the last Q row for n = 10.
            txtWfzEditQpz.Top = txtWfzEditQpo.Top + 594
            labWfzEditQpz.Visible = True
            txtWfzEditQpz.Visible = True


            ' Measured from labWfzEditQpz at 594.
            Label18.Top = labWfzEditQpz.Top + 22
            ' Label19 ends 594 + 66 = 660 below Label5, which is 66 × 10.
            Label21.Top = labWfzEditQpz.Top + 44
            Label19.Top = labWfzEditQpz.Top + 66

            ' The boxes follow txtWfzEditQpz.
            txtWfzEditZd.Top = txtWfzEditQpz.Top + 22
            txtWfzEditZko.Top = txtWfzEditQpz.Top + 44
            ' Zpo ends 660 below txtWfzEditQpo.
            txtWfzEditZpo.Top = txtWfzEditQpz.Top + 66


            ' Twenty-seven Z rows, at 22 through 594 below Label19.
            labWfzEditZgo.Top = Label19.Top + 22
            ' For n = 10 the Z block starts at field 30. Zgo holds field 33, so it sits one row
            ' below Zpo.
            txtWfzEditZgo.Top = txtWfzEditZpo.Top + 22
            labWfzEditZgo.Visible = True
            txtWfzEditZgo.Visible = True

            labWfzEditZkt.Top = Label19.Top + 44
            txtWfzEditZkt.Top = txtWfzEditZpo.Top + 44
            labWfzEditZkt.Visible = True
            txtWfzEditZkt.Visible = True

            labWfzEditZpt.Top = Label19.Top + 66
            txtWfzEditZpt.Top = txtWfzEditZpo.Top + 66
            labWfzEditZpt.Visible = True
            txtWfzEditZpt.Visible = True

            labWfzEditZgt.Top = Label19.Top + 88
            txtWfzEditZgt.Top = txtWfzEditZpo.Top + 88
            labWfzEditZgt.Visible = True
            txtWfzEditZgt.Visible = True


            labWfzEditZks.Top = Label19.Top + 110
            txtWfzEditZks.Top = txtWfzEditZpo.Top + 110
            labWfzEditZks.Visible = True
            txtWfzEditZks.Visible = True

            labWfzEditZps.Top = Label19.Top + 132
            txtWfzEditZps.Top = txtWfzEditZpo.Top + 132
            labWfzEditZps.Visible = True
            txtWfzEditZps.Visible = True

            labWfzEditZgs.Top = Label19.Top + 154
            txtWfzEditZgs.Top = txtWfzEditZpo.Top + 154
            labWfzEditZgs.Visible = True
            txtWfzEditZgs.Visible = True

            labWfzEditZkf.Top = Label19.Top + 176
            txtWfzEditZkf.Top = txtWfzEditZpo.Top + 176
            labWfzEditZkf.Visible = True
            txtWfzEditZkf.Visible = True

            labWfzEditZpf.Top = Label19.Top + 198
            txtWfzEditZpf.Top = txtWfzEditZpo.Top + 198
            labWfzEditZpf.Visible = True
            txtWfzEditZpf.Visible = True

            labWfzEditZgf.Top = Label19.Top + 220
            txtWfzEditZgf.Top = txtWfzEditZpo.Top + 220
            labWfzEditZgf.Visible = True
            txtWfzEditZgf.Visible = True

            labWfzEditZkv.Top = Label19.Top + 242
            txtWfzEditZkv.Top = txtWfzEditZpo.Top + 242
            labWfzEditZkv.Visible = True
            txtWfzEditZkv.Visible = True

            labWfzEditZpv.Top = Label19.Top + 264
            txtWfzEditZpv.Top = txtWfzEditZpo.Top + 264
            labWfzEditZpv.Visible = True
            txtWfzEditZpv.Visible = True

            labWfzEditZgv.Top = Label19.Top + 286
            txtWfzEditZgv.Top = txtWfzEditZpo.Top + 286
            labWfzEditZgv.Visible = True
            txtWfzEditZgv.Visible = True

            labWfzEditZkx.Top = Label19.Top + 308
            txtWfzEditZkx.Top = txtWfzEditZpo.Top + 308
            labWfzEditZkx.Visible = True
            txtWfzEditZkx.Visible = True

            labWfzEditZpx.Top = Label19.Top + 330
            txtWfzEditZpx.Top = txtWfzEditZpo.Top + 330
            labWfzEditZpx.Visible = True
            txtWfzEditZpx.Visible = True

            labWfzEditZgx.Top = Label19.Top + 352
            txtWfzEditZgx.Top = txtWfzEditZpo.Top + 352
            labWfzEditZgx.Visible = True
            txtWfzEditZgx.Visible = True

            labWfzEditZke.Top = Label19.Top + 374
            txtWfzEditZke.Top = txtWfzEditZpo.Top + 374
            labWfzEditZke.Visible = True
            txtWfzEditZke.Visible = True

            labWfzEditZpe.Top = Label19.Top + 396
            txtWfzEditZpe.Top = txtWfzEditZpo.Top + 396
            labWfzEditZpe.Visible = True
            txtWfzEditZpe.Visible = True

            labWfzEditZge.Top = Label19.Top + 418
            txtWfzEditZge.Top = txtWfzEditZpo.Top + 418
            labWfzEditZge.Visible = True
            txtWfzEditZge.Visible = True

            labWfzEditZkh.Top = Label19.Top + 440
            txtWfzEditZkh.Top = txtWfzEditZpo.Top + 440
            labWfzEditZkh.Visible = True
            txtWfzEditZkh.Visible = True

            labWfzEditZph.Top = Label19.Top + 462
            txtWfzEditZph.Top = txtWfzEditZpo.Top + 462
            labWfzEditZph.Visible = True
            txtWfzEditZph.Visible = True

            labWfzEditZgh.Top = Label19.Top + 484
            txtWfzEditZgh.Top = txtWfzEditZpo.Top + 484
            labWfzEditZgh.Visible = True
            txtWfzEditZgh.Visible = True

            labWfzEditZkn.Top = Label19.Top + 506
            txtWfzEditZkn.Top = txtWfzEditZpo.Top + 506
            labWfzEditZkn.Visible = True
            txtWfzEditZkn.Visible = True

            labWfzEditZpn.Top = Label19.Top + 528
            txtWfzEditZpn.Top = txtWfzEditZpo.Top + 528
            labWfzEditZpn.Visible = True
            txtWfzEditZpn.Visible = True

            labWfzEditZgn.Top = Label19.Top + 550
            ' Zgn holds field 57, which gives 57 − 30 − 2 = 25 rows, or 550 pixels.
            txtWfzEditZgn.Top = txtWfzEditZpo.Top + 550
            labWfzEditZgn.Visible = True
            txtWfzEditZgn.Visible = True

            labWfzEditZkz.Top = Label19.Top + 572
            txtWfzEditZkz.Top = txtWfzEditZpo.Top + 572
            labWfzEditZkz.Visible = True
            txtWfzEditZkz.Visible = True

            labWfzEditZpz.Top = Label19.Top + 594
            ' Zpz holds field 59 and sits twenty-seven rows down, at 594. It is the last Z row the
            ' form places.
            txtWfzEditZpz.Top = txtWfzEditZpo.Top + 594
            labWfzEditZpz.Visible = True
            txtWfzEditZpz.Visible = True

            ' 22 × (30 − 2) = 616. With both sides at full length, the buttons sit well over a
            ' thousand pixels below Label5, and the form's size is not changed here.
            butWfzEditOk.Top = Label19.Top + 616
            ' Cancel ends 660 + 616 + 3 = 1279 below txtWfzEditQpo. Ok ends 1276 below Label5,
            ' which is 132 × 10 − 44.
            butWfzEditCancel.Top = txtWfzEditZpo.Top + 616 + 3

            ' n = 10 reads 60 fields, 0 to 59.
            txtWfzEditQd.Text = str1(0)
            ' Only this branch fills Qgn, Qkz and Qpz and their Z twins. For any smaller n, this
            ' handler leaves those six boxes as they were.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            txtWfzEditQgo.Text = str1(3)
            txtWfzEditQkt.Text = str1(4)
            txtWfzEditqpt.Text = str1(5)
            txtWfzEditQgt.Text = str1(6)
            txtWfzEditQks.Text = str1(7)
            txtWfzEditQps.Text = str1(8)
            txtWfzEditQgs.Text = str1(9)
            txtWfzEditQkf.Text = str1(10)
            txtWfzEditQpf.Text = str1(11)
            txtWfzEditQgf.Text = str1(12)
            txtWfzEditQkv.Text = str1(13)
            txtWfzEditQpv.Text = str1(14)
            txtWfzEditQgv.Text = str1(15)
            txtWfzEditQkx.Text = str1(16)
            txtWfzEditQpx.Text = str1(17)
            txtWfzEditQgx.Text = str1(18)
            txtWfzEditQke.Text = str1(19)
            txtWfzEditQpe.Text = str1(20)
            txtWfzEditQge.Text = str1(21)
            txtWfzEditQkh.Text = str1(22)
            txtWfzEditQph.Text = str1(23)
            txtWfzEditQgh.Text = str1(24)
            txtWfzEditQkn.Text = str1(25)
            txtWfzEditQpn.Text = str1(26)
            txtWfzEditQgn.Text = str1(27)
            txtWfzEditQkz.Text = str1(28)
            txtWfzEditQpz.Text = str1(29)

            ' The Z block starts at 3n = 30; Zpz at 59 mirrors Qpz at 29.
            txtWfzEditZd.Text = str1(30)
            ' Zko reads field 31, one past the Z start at 30.
            txtWfzEditZko.Text = str1(31)
            txtWfzEditZpo.Text = str1(32)
            txtWfzEditZgo.Text = str1(33)
            txtWfzEditZkt.Text = str1(34)
            txtWfzEditZpt.Text = str1(35)
            txtWfzEditZgt.Text = str1(36)
            txtWfzEditZks.Text = str1(37)
            txtWfzEditZps.Text = str1(38)
            txtWfzEditZgs.Text = str1(39)
            txtWfzEditZkf.Text = str1(40)
            txtWfzEditZpf.Text = str1(41)
            txtWfzEditZgf.Text = str1(42)
            txtWfzEditZkv.Text = str1(43)
            txtWfzEditZpv.Text = str1(44)
            txtWfzEditZgv.Text = str1(45)
            txtWfzEditZkx.Text = str1(46)
            txtWfzEditZpx.Text = str1(47)
            txtWfzEditZgx.Text = str1(48)
            txtWfzEditZke.Text = str1(49)
            txtWfzEditZpe.Text = str1(50)
            txtWfzEditZge.Text = str1(51)
            txtWfzEditZkh.Text = str1(52)
            txtWfzEditZph.Text = str1(53)
            txtWfzEditZgh.Text = str1(54)
            txtWfzEditZkn.Text = str1(55)
            txtWfzEditZpn.Text = str1(56)
            txtWfzEditZgn.Text = str1(57)
            txtWfzEditZkz.Text = str1(58)
            txtWfzEditZpz.Text = str1(59)
        Else
            ' No Top or Visible is touched here, so only the base three rows per side and the
            ' buttons show, where they were before Load. Exactly six fields are read, Q at 0 to 2
            ' and Z at 3 to 5. A wftj above 10 also lands here and reads only these six fields
            ' from its record.
            txtWfzEditQd.Text = str1(0)
            ' In this branch the Z block always starts at field 3. A record written for n = 2
            ' holds Qgo, Qkt and Qpt values in fields 3 to 5, and here those values would fill the
            ' Z boxes instead.
            txtWfzEditQko.Text = str1(1)
            txtWfzEditQpo.Text = str1(2)
            ' Zd reads field 3. That field is the first Z value only when the record was written
            ' in the six-field order that this branch expects.
            txtWfzEditZd.Text = str1(3)
            txtWfzEditZko.Text = str1(4)
            txtWfzEditZpo.Text = str1(5)
        End If

    End Sub
End Class
