Partial Public Class frmWfyEdit
    Inherits System.Windows.Forms.Form

#Region "载入窗体过程：frmWfyEdit_Load"
    ''' <summary>
    ''' Fills the right-side cut slope editor from one saved record. The global wftj gives the stage
    ''' count n. Each stage from 2 to n adds a row of three inputs on the Q side and another on the
    ''' Z side, and the buttons move below the last Z row. Only n = 2 to 10 change the layout; any
    ''' other value keeps the designer layout.
    ''' </summary>
    Private Sub frmWfyEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both locals live only for this call. After the handler returns, the record's values
        ' exist only in the Text of the textboxes filled below. Code that later needs them, such
        ' as whatever runs on OK, must read them back from those controls, because no array or
        ' string is kept on the form.
        Dim steArr() As String, ste As String
        ' The path is built from AppPath and openFileName, so both must be set before this form
        ' loads. lstIndex is passed to getTxt unchanged, and the record read is whatever getTxt
        ' returns for it.
        ste = getTxt(AppPath & "参数文件\" & openFileName & "\右幅挖方参数.txt", lstIndex)
        ' Values are positional and comma-separated. All Q-side values for stages 1 to n come
        ' first, three per stage, then all Z-side values in the same pattern. A record therefore
        ' needs 6n values: 12 for n = 2, 60 for n = 10, and 6 for the fallback branch. With fewer,
        ' the first index past the end throws IndexOutOfRangeException and loading stops partway.
        ' Extra values are ignored. An empty string still splits into one element, so an empty
        ' record stops at steArr(1). A value that itself contains a comma shifts every later value
        ' by one.
        steArr = Split(ste, ",")

        ' Layout rule for every branch below: rows are 22 pixels apart. Label5, txtWfyEditQd,
        ' txtWfyEditQko and txtWfyEditQpo are never moved here and serve as the fixed top. Labels
        ' are placed from Label5 and textboxes from txtWfyEditQpo. Row k is at anchor + 22k, so a
        ' label lines up with its textbox only as far as Label5 and txtWfyEditQpo line up in the
        ' designer.
        If wftj = 2 Then              '二幅设计(一个断高)
            ' Each stage row is offset from the same two fixed anchors, not from the row placed
            ' just before it, so a wrong offset moves only its own row and errors never pile up.
            ' For stage k the three rows land at 66(k - 2) + 22, + 44 and + 66 below the anchors;
            ' for stage 2 that gives 22, 44 and 66. The offsets are written out as literals in
            ' every branch, so changing the 22-pixel step means editing each one by hand.
            labWfyEditQgo.Top = Label5.Top + 22
            ' The textbox gets the same offset as its label, so the two columns keep identical
            ' spacing row for row. Any vertical gap between Label5 and txtWfyEditQpo set in the
            ' designer is carried unchanged into every stage row below.
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            ' Setting Visible is what reveals a stage row. Controls for stages above n are not
            ' touched at all, so they keep their designer Top, Visible and Text.
            labWfyEditQgo.Visible = True
            ' Top and Visible do not read each other, so their order within a row can change
            ' freely. What matters is that both are set in the same branch: a row that is moved
            ' but left hidden leaves a blank gap, and a row shown but not moved keeps its designer
            ' Top and may overlap its neighbours.
            txtWfyEditQgo.Visible = True

            ' The second row of stage 2 sits two row steps, 44 pixels, below the anchors. The
            ' label and the textbox use the same 44, so they stay paired.
            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            ' With two stages this is the last Q-side row. labWfyEditQpt and txtWfyEditqpt
            ' therefore become the reference points for every Z-side control below, and adding a
            ' row after this one would also mean changing which control the Z header reads.
            labWfyEditQpt.Top = Label5.Top + 66
            ' VB names ignore case, so txtWfyEditqpt is one control however it is cased. A
            ' case-sensitive search will miss some of its uses.
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            ' Label18, Label21 and Label19 head the Z side and read the Top of the last Q-side
            ' label. They must be moved after that label, or they would be placed over the stage
            ' rows.
            Label18.Top = labWfyEditQpt.Top + 22
            ' Label21 sits at Label5.Top + 110 and Label19 at Label5.Top + 132, which is 66n for n
            ' = 2. Each Z-side stage label and the OK button are offset from Label19, so its final
            ' Top sets the whole lower half of the label column.
            Label21.Top = labWfyEditQpt.Top + 44
            Label19.Top = labWfyEditQpt.Top + 66

            ' The Z-side base textboxes follow the textbox column, not the labels. Like the labels
            ' above, they must move after the last Q-side textbox.
            txtWfyEditZd.Top = txtWfyEditqpt.Top + 22
            ' Only Top changes for the three Z base textboxes and the three header labels. Their
            ' Visible and Text are not touched before the fill below, so whether they show depends
            ' on their designer settings.
            txtWfyEditZko.Top = txtWfyEditqpt.Top + 44
            ' txtWfyEditZpo ends at txtWfyEditQpo.Top + 132, matching Label19's offset on the
            ' label side. Every Z-side stage textbox and the Cancel button read it, so it has to
            ' be moved before any of them.
            txtWfyEditZpo.Top = txtWfyEditqpt.Top + 66

            ' Z-side stage rows are placed from Label19 and txtWfyEditZpo. These lines must come
            ' after both of those have been moved.
            labWfyEditZgo.Top = Label19.Top + 22
            ' The Z side follows the same rule as the Q side: stage k's rows sit at 66(k - 2) +
            ' 22, + 44 and + 66, with Label19 and txtWfyEditZpo as anchors in place of Label5 and
            ' txtWfyEditQpo. Stage 2 therefore starts 22 below them.
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            ' The second Z row of stage 2 is at + 44, so measured from the top it lies at
            ' Label5.Top + 176 on the label column.
            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            ' The last Z row for two stages is at Label19.Top + 66, which is Label5.Top + 198. The
            ' buttons are placed one row step below it.
            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            ' The buttons sit one row below the last Z row. Their offset is 66(n - 1) + 22: here
            ' the last row is at +66, so the buttons are at +88. OK follows the label column and
            ' Cancel follows the textbox column plus 3 pixels, so the two buttons line up only as
            ' far as Label19 and txtWfyEditZpo do.
            butWfyEditOk.Top = Label19.Top + 88
            ' Traced from the top, txtWfyEditZpo is at txtWfyEditQpo.Top + 132, so Cancel lands at
            ' txtWfyEditQpo.Top + 223, while OK is at Label5.Top + 220. Both depend on anchors
            ' moved earlier in this branch, so these two lines must stay after the Z anchors are
            ' set.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 88 + 3

            ' Q values take indexes 0 to 3n - 1 and Z values take 3n to 6n - 1. For n = 2, indexes
            ' 0 to 5 fill the Q side and 6 to 11 fill the Z side.
            txtWfyEditQd.Text = steArr(0)
            ' Each Text gets the raw piece from Split. Nothing is trimmed or checked as a number
            ' here, so a value stored as "1, 2" shows its leading space in the second box, and a
            ' non-numeric value is shown as it stands.
            txtWfyEditQko.Text = steArr(1)
            ' Each branch sets the whole layout first and fills the text last. If the record is
            ' too short, the exception comes only during the text assignments, so all rows are
            ' already moved and shown, and the textboxes before the failing index already hold
            ' their values.
            txtWfyEditQpo.Text = steArr(2)

            ' Each stage after the first takes the next three values directly after the previous
            ' stage. There is no separator or count in the record.
            txtWfyEditQgo.Text = steArr(3)
            ' The order inside each stage is g, then k, then p for every stage from 2 to 10, and
            ' the record is read in that same order. Swapping two assignments inside a triple
            ' swaps the values on screen without any error.
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            ' The Z block begins at index 3n, which is 6 here. Changing the number of Q fields per
            ' stage would move every Z index.
            txtWfyEditZd.Text = steArr(6)
            ' The Z base triple is read in the same d, ko, po order as the Q base triple, so the Q
            ' and Z blocks have identical internal layouts and differ only by the 3n offset.
            txtWfyEditZko.Text = steArr(7)
            txtWfyEditZpo.Text = steArr(8)
            ' Z stage 2 takes 9 to 11, i.e. 3n + 3 to 3n + 5. In general Z stage k starts at 3n +
            ' 3(k - 1), just as Q stage k starts at 3(k - 1).
            txtWfyEditZgo.Text = steArr(9)
            txtWfyEditZkt.Text = steArr(10)
            ' Index 11 is 6n - 1 for n = 2, the highest index this branch reads, and the reason a
            ' two-stage record needs its twelfth value.
            txtWfyEditZpt.Text = steArr(11)

        ElseIf wftj = 3 Then        '三幅设计(两个断高)
            ' Three stages: six added rows per side, with the last at +132. The Z header sits at
            ' +22, +44 and +66 below that, and the buttons at +154. Q uses indexes 0 to 8 and Z
            ' uses 9 to 17, so the record needs at least 18 values.
            labWfyEditQgo.Top = Label5.Top + 22
            ' Stage 2 is placed exactly as in the two-stage branch. Every branch repeats all lower
            ' stages in full, so changing one stage's offset means making the same change in each
            ' branch from that stage's count up to ten.
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            ' Stage 3 starts one stage height of 66 below stage 2: 66 × (3 - 2) + 22 = 88. Its
            ' three rows take 88, 110 and 132.
            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            ' labWfyEditQps at + 132 is the last Q-side row for three stages, and it is the
            ' control the Z header reads next.
            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            ' As in the two-stage branch, these moves read the last Q label, so they must stay
            ' after it is placed.
            Label18.Top = labWfyEditQps.Top + 22
            Label21.Top = labWfyEditQps.Top + 44
            ' Label18 lands at Label5.Top + 154, Label21 at + 176 and Label19 at + 198, which is
            ' 66n for n = 3.
            Label19.Top = labWfyEditQps.Top + 66

            txtWfyEditZd.Top = txtWfyEditQps.Top + 22
            txtWfyEditZko.Top = txtWfyEditQps.Top + 44
            ' txtWfyEditZpo ends at txtWfyEditQpo.Top + 198, the same offset as Label19, so the Z
            ' columns keep the Q columns' pairing.
            txtWfyEditZpo.Top = txtWfyEditQps.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            ' Z stage 3 starts at + 88 below the Z anchors, the same offset stage 3 has on the Q
            ' side. Measured from Label5, that is 198 + 88 = 286.
            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            ' OK lands at Label5.Top + 198 + 154 = 352. Across all branches the OK offset from
            ' Label5 works out to 132n - 44: 66n for the Q side and header, plus 66(n - 1) + 22
            ' for the Z rows and the gap.
            butWfyEditOk.Top = Label19.Top + 154
            ' Cancel lands at txtWfyEditQpo.Top + 198 + 154 + 3 = 355, three pixels further down
            ' than OK's offset from Label5.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 154 + 3

            ' The Z block begins at index 3n = 9.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            ' Q stage 3 takes indexes 6 to 8, i.e. 3(k - 1) to 3(k - 1) + 2 for k = 3.
            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            ' The Z base starts at 9 here, not at 6 as with two stages. The same record read with
            ' a different wftj therefore puts some Q values into Z boxes or the reverse, so wftj
            ' must match the stage count the record was written with.
            txtWfyEditZd.Text = steArr(9)
            txtWfyEditZko.Text = steArr(10)
            txtWfyEditZpo.Text = steArr(11)

            txtWfyEditZgo.Text = steArr(12)
            txtWfyEditZkt.Text = steArr(13)
            txtWfyEditZpt.Text = steArr(14)

            txtWfyEditZgt.Text = steArr(15)
            txtWfyEditZks.Text = steArr(16)
            ' Index 17 is 6n - 1 for n = 3 and the last one read. Anything after it in the record
            ' is left unread.
            txtWfyEditZps.Text = steArr(17)

        ElseIf wftj = 4 Then         '四幅设计(三个断高)
            ' Four stages: nine added rows per side, with the last at +198 and the buttons at
            ' +220. Q uses 0 to 11 and Z uses 12 to 23, so the record needs at least 24 values.
            labWfyEditQgo.Top = Label5.Top + 22
            ' Up to stage 3 this branch repeats the three-stage branch row for row. Only the
            ' stage-4 rows, the Z anchors' offsets and the button offsets differ from it.
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            ' Stage 4 starts at 66 × 2 + 22 = 154 and fills 154, 176 and 198.
            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            ' labWfyEditQpf at + 198 is the last Q-side row for four stages and the reference for
            ' the Z header.
            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            ' These moves must stay after labWfyEditQpf is placed, since they read its Top.
            Label18.Top = labWfyEditQpf.Top + 22
            Label21.Top = labWfyEditQpf.Top + 44
            ' Label19 reaches Label5.Top + 264, which is 66 × 4. Label18 and Label21 sit at + 220
            ' and + 242.
            Label19.Top = labWfyEditQpf.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpf.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpf.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 264, keeping the Z textbox column aligned
            ' with Label19 as far as the Q columns were aligned.
            txtWfyEditZpo.Top = txtWfyEditQpf.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            ' Z stage 4 begins at + 154 below the Z anchors, mirroring Q stage 4.
            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            ' The last Z row is at Label19.Top + 198, which is Label5.Top + 462.
            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            ' OK sits at 132 × 4 - 44 = 484 below Label5, one row step under the last Z row at
            ' 462.
            butWfyEditOk.Top = Label19.Top + 220
            ' Cancel sits at txtWfyEditQpo.Top + 264 + 220 + 3 = 487.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 220 + 3

            ' The Z block begins at index 3n = 12.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            ' Q stage 4 takes indexes 9 to 11.
            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            ' The Z base at 3n = 12 follows the last Q value at 11 directly; there is no gap or
            ' marker between the blocks.
            txtWfyEditZd.Text = steArr(12)
            txtWfyEditZko.Text = steArr(13)
            txtWfyEditZpo.Text = steArr(14)

            txtWfyEditZgo.Text = steArr(15)
            txtWfyEditZkt.Text = steArr(16)
            txtWfyEditZpt.Text = steArr(17)

            txtWfyEditZgt.Text = steArr(18)
            txtWfyEditZks.Text = steArr(19)
            txtWfyEditZps.Text = steArr(20)

            ' Z stage 4 takes 3n + 9 to 3n + 11, i.e. 21 to 23. Index 23 is 6n - 1 and the last
            ' one read.
            txtWfyEditZgs.Text = steArr(21)
            txtWfyEditZkf.Text = steArr(22)
            txtWfyEditZpf.Text = steArr(23)

        ElseIf wftj = 5 Then       '五幅设计(四个断高)
            ' Five stages: twelve added rows per side, with the last at +264 and the buttons at
            ' +286. Q uses 0 to 14 and Z uses 15 to 29, so the record needs at least 30 values.
            labWfyEditQgo.Top = Label5.Top + 22
            ' As in the smaller branches, stage 2 is placed first; the order of stage blocks on
            ' the Q side can change, since each block reads only the fixed anchors.
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            ' Stage 5 starts at 66 × 3 + 22 = 220 and fills 220, 242 and 264.
            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            ' labWfyEditQpv at + 264 closes the Q side for five stages.
            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            ' These moves must stay after labWfyEditQpv is placed, since they read its Top.
            Label18.Top = labWfyEditQpv.Top + 22
            Label21.Top = labWfyEditQpv.Top + 44
            ' Label19 reaches Label5.Top + 330, which is 66 × 5. Label18 is at + 286 and Label21
            ' at + 308.
            Label19.Top = labWfyEditQpv.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpv.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpv.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 330, so Z stage textboxes below start from
            ' there.
            txtWfyEditZpo.Top = txtWfyEditQpv.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            ' Z stage 5 starts at + 220 below the Z anchors, as on the Q side.
            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            ' The last Z row is at Label19.Top + 264, which is Label5.Top + 594.
            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            ' OK is at 132 × 5 - 44 = 616 below Label5.
            butWfyEditOk.Top = Label19.Top + 286
            ' Cancel is at txtWfyEditQpo.Top + 330 + 286 + 3 = 619.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 286 + 3

            ' The Z block begins at index 3n = 15.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            ' Q stage 5 takes indexes 12 to 14.
            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            ' The Z base starts at 3n = 15, right after the last Q value at 14.
            txtWfyEditZd.Text = steArr(15)
            txtWfyEditZko.Text = steArr(16)
            txtWfyEditZpo.Text = steArr(17)

            txtWfyEditZgo.Text = steArr(18)
            txtWfyEditZkt.Text = steArr(19)
            txtWfyEditZpt.Text = steArr(20)

            txtWfyEditZgt.Text = steArr(21)
            txtWfyEditZks.Text = steArr(22)
            txtWfyEditZps.Text = steArr(23)

            txtWfyEditZgs.Text = steArr(24)
            txtWfyEditZkf.Text = steArr(25)
            txtWfyEditZpf.Text = steArr(26)

            ' Z stage 5 takes 3n + 12 to 3n + 14, i.e. 27 to 29; index 29 is 6n - 1.
            txtWfyEditZgf.Text = steArr(27)
            txtWfyEditZkv.Text = steArr(28)
            txtWfyEditZpv.Text = steArr(29)

        ElseIf wftj = 6 Then       '六幅设计(五个断高)
            ' Six stages: fifteen added rows per side, with the last at +330 and the buttons at
            ' +352. Q uses 0 to 17 and Z uses 18 to 35, so the record needs at least 36 values.
            labWfyEditQgo.Top = Label5.Top + 22
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            ' Stage 6 starts at 66 × 4 + 22 = 286 and fills 286, 308 and 330.
            labWfyEditQgv.Top = Label5.Top + 286
            txtWfyEditQgv.Top = txtWfyEditQpo.Top + 286
            labWfyEditQgv.Visible = True
            txtWfyEditQgv.Visible = True

            labWfyEditQkx.Top = Label5.Top + 308
            txtWfyEditQkx.Top = txtWfyEditQpo.Top + 308
            labWfyEditQkx.Visible = True
            txtWfyEditQkx.Visible = True

            ' labWfyEditQpx at + 330 is the last Q-side row for six stages.
            labWfyEditQpx.Top = Label5.Top + 330
            txtWfyEditQpx.Top = txtWfyEditQpo.Top + 330
            labWfyEditQpx.Visible = True
            txtWfyEditQpx.Visible = True

            ' These moves must stay after labWfyEditQpx is placed, since they read its Top.
            Label18.Top = labWfyEditQpx.Top + 22
            Label21.Top = labWfyEditQpx.Top + 44
            ' Label19 reaches Label5.Top + 396, which is 66 × 6. Label18 and Label21 sit at + 352
            ' and + 374.
            Label19.Top = labWfyEditQpx.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpx.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpx.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 396.
            txtWfyEditZpo.Top = txtWfyEditQpx.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            ' Z stage 6 starts at + 286 below the Z anchors.
            labWfyEditZgv.Top = Label19.Top + 286
            txtWfyEditZgv.Top = txtWfyEditZpo.Top + 286
            labWfyEditZgv.Visible = True
            txtWfyEditZgv.Visible = True

            labWfyEditZkx.Top = Label19.Top + 308
            txtWfyEditZkx.Top = txtWfyEditZpo.Top + 308
            labWfyEditZkx.Visible = True
            txtWfyEditZkx.Visible = True

            labWfyEditZpx.Top = Label19.Top + 330
            txtWfyEditZpx.Top = txtWfyEditZpo.Top + 330
            labWfyEditZpx.Visible = True
            txtWfyEditZpx.Visible = True

            ' OK is at 132 × 6 - 44 = 748 below Label5. No form Height or scroll setting changes
            ' in this handler, so whether rows this far down can be reached depends on the form's
            ' designer settings.
            butWfyEditOk.Top = Label19.Top + 352
            ' Cancel is at txtWfyEditQpo.Top + 396 + 352 + 3 = 751.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 352 + 3

            ' The Z block begins at index 3n = 18.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            ' Q stage 6 takes indexes 15 to 17.
            txtWfyEditQgv.Text = steArr(15)
            txtWfyEditQkx.Text = steArr(16)
            txtWfyEditQpx.Text = steArr(17)

            ' The Z base starts at 3n = 18.
            txtWfyEditZd.Text = steArr(18)
            txtWfyEditZko.Text = steArr(19)
            txtWfyEditZpo.Text = steArr(20)

            txtWfyEditZgo.Text = steArr(21)
            txtWfyEditZkt.Text = steArr(22)
            txtWfyEditZpt.Text = steArr(23)

            txtWfyEditZgt.Text = steArr(24)
            txtWfyEditZks.Text = steArr(25)
            txtWfyEditZps.Text = steArr(26)

            txtWfyEditZgs.Text = steArr(27)
            txtWfyEditZkf.Text = steArr(28)
            txtWfyEditZpf.Text = steArr(29)

            txtWfyEditZgf.Text = steArr(30)
            txtWfyEditZkv.Text = steArr(31)
            txtWfyEditZpv.Text = steArr(32)

            ' Z stage 6 takes 33 to 35, and 35 is 6n - 1 for n = 6.
            txtWfyEditZgv.Text = steArr(33)
            txtWfyEditZkx.Text = steArr(34)
            txtWfyEditZpx.Text = steArr(35)

        ElseIf wftj = 7 Then      '七幅设计(六个断高)
            ' Seven stages: eighteen added rows per side, with the last at +396 and the buttons at
            ' +418. Q uses 0 to 20 and Z uses 21 to 41, so the record needs at least 42 values.
            labWfyEditQgo.Top = Label5.Top + 22
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            labWfyEditQgv.Top = Label5.Top + 286
            txtWfyEditQgv.Top = txtWfyEditQpo.Top + 286
            labWfyEditQgv.Visible = True
            txtWfyEditQgv.Visible = True

            labWfyEditQkx.Top = Label5.Top + 308
            txtWfyEditQkx.Top = txtWfyEditQpo.Top + 308
            labWfyEditQkx.Visible = True
            txtWfyEditQkx.Visible = True

            labWfyEditQpx.Top = Label5.Top + 330
            txtWfyEditQpx.Top = txtWfyEditQpo.Top + 330
            labWfyEditQpx.Visible = True
            txtWfyEditQpx.Visible = True

            ' Stage 7 starts at 66 × 5 + 22 = 352 and fills 352, 374 and 396.
            labWfyEditQgx.Top = Label5.Top + 352
            txtWfyEditQgx.Top = txtWfyEditQpo.Top + 352
            labWfyEditQgx.Visible = True
            txtWfyEditQgx.Visible = True

            labWfyEditQke.Top = Label5.Top + 374
            txtWfyEditQke.Top = txtWfyEditQpo.Top + 374
            labWfyEditQke.Visible = True
            txtWfyEditQke.Visible = True

            ' labWfyEditQpe at + 396 is the last Q-side row for seven stages.
            labWfyEditQpe.Top = Label5.Top + 396
            txtWfyEditQpe.Top = txtWfyEditQpo.Top + 396
            labWfyEditQpe.Visible = True
            txtWfyEditQpe.Visible = True

            ' These moves must stay after labWfyEditQpe is placed, since they read its Top.
            Label18.Top = labWfyEditQpe.Top + 22
            Label21.Top = labWfyEditQpe.Top + 44
            ' Label19 reaches Label5.Top + 462, which is 66 × 7. Label18 and Label21 sit at + 418
            ' and + 440.
            Label19.Top = labWfyEditQpe.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpe.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpe.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 462.
            txtWfyEditZpo.Top = txtWfyEditQpe.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            labWfyEditZgv.Top = Label19.Top + 286
            txtWfyEditZgv.Top = txtWfyEditZpo.Top + 286
            labWfyEditZgv.Visible = True
            txtWfyEditZgv.Visible = True

            labWfyEditZkx.Top = Label19.Top + 308
            txtWfyEditZkx.Top = txtWfyEditZpo.Top + 308
            labWfyEditZkx.Visible = True
            txtWfyEditZkx.Visible = True

            labWfyEditZpx.Top = Label19.Top + 330
            txtWfyEditZpx.Top = txtWfyEditZpo.Top + 330
            labWfyEditZpx.Visible = True
            txtWfyEditZpx.Visible = True

            ' Z stage 7 starts at + 352 below the Z anchors.
            labWfyEditZgx.Top = Label19.Top + 352
            txtWfyEditZgx.Top = txtWfyEditZpo.Top + 352
            labWfyEditZgx.Visible = True
            txtWfyEditZgx.Visible = True

            labWfyEditZke.Top = Label19.Top + 374
            txtWfyEditZke.Top = txtWfyEditZpo.Top + 374
            labWfyEditZke.Visible = True
            txtWfyEditZke.Visible = True

            labWfyEditZpe.Top = Label19.Top + 396
            txtWfyEditZpe.Top = txtWfyEditZpo.Top + 396
            labWfyEditZpe.Visible = True
            txtWfyEditZpe.Visible = True

            ' OK is at 132 × 7 - 44 = 880 below Label5.
            butWfyEditOk.Top = Label19.Top + 418
            ' Cancel is at txtWfyEditQpo.Top + 462 + 418 + 3 = 883.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 418 + 3

            ' The Z block begins at index 3n = 21.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            txtWfyEditQgv.Text = steArr(15)
            txtWfyEditQkx.Text = steArr(16)
            txtWfyEditQpx.Text = steArr(17)

            ' Q stage 7 takes indexes 18 to 20.
            txtWfyEditQgx.Text = steArr(18)
            txtWfyEditQke.Text = steArr(19)
            txtWfyEditQpe.Text = steArr(20)

            ' The Z base starts at 3n = 21.
            txtWfyEditZd.Text = steArr(21)
            txtWfyEditZko.Text = steArr(22)
            txtWfyEditZpo.Text = steArr(23)

            txtWfyEditZgo.Text = steArr(24)
            txtWfyEditZkt.Text = steArr(25)
            txtWfyEditZpt.Text = steArr(26)

            txtWfyEditZgt.Text = steArr(27)
            txtWfyEditZks.Text = steArr(28)
            txtWfyEditZps.Text = steArr(29)

            txtWfyEditZgs.Text = steArr(30)
            txtWfyEditZkf.Text = steArr(31)
            txtWfyEditZpf.Text = steArr(32)

            txtWfyEditZgf.Text = steArr(33)
            txtWfyEditZkv.Text = steArr(34)
            txtWfyEditZpv.Text = steArr(35)

            txtWfyEditZgv.Text = steArr(36)
            txtWfyEditZkx.Text = steArr(37)
            txtWfyEditZpx.Text = steArr(38)

            ' Z stage 7 takes 39 to 41; index 41 is 6n - 1.
            txtWfyEditZgx.Text = steArr(39)
            txtWfyEditZke.Text = steArr(40)
            txtWfyEditZpe.Text = steArr(41)

        ElseIf wftj = 8 Then      '八幅设计(七个断高)
            ' Eight stages: twenty-one added rows per side, with the last at +462 and the buttons
            ' at +484. Q uses 0 to 23 and Z uses 24 to 47, so the record needs at least 48 values.
            labWfyEditQgo.Top = Label5.Top + 22
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            labWfyEditQgv.Top = Label5.Top + 286
            txtWfyEditQgv.Top = txtWfyEditQpo.Top + 286
            labWfyEditQgv.Visible = True
            txtWfyEditQgv.Visible = True

            labWfyEditQkx.Top = Label5.Top + 308
            txtWfyEditQkx.Top = txtWfyEditQpo.Top + 308
            labWfyEditQkx.Visible = True
            txtWfyEditQkx.Visible = True

            labWfyEditQpx.Top = Label5.Top + 330
            txtWfyEditQpx.Top = txtWfyEditQpo.Top + 330
            labWfyEditQpx.Visible = True
            txtWfyEditQpx.Visible = True

            labWfyEditQgx.Top = Label5.Top + 352
            txtWfyEditQgx.Top = txtWfyEditQpo.Top + 352
            labWfyEditQgx.Visible = True
            txtWfyEditQgx.Visible = True

            labWfyEditQke.Top = Label5.Top + 374
            txtWfyEditQke.Top = txtWfyEditQpo.Top + 374
            labWfyEditQke.Visible = True
            txtWfyEditQke.Visible = True

            labWfyEditQpe.Top = Label5.Top + 396
            txtWfyEditQpe.Top = txtWfyEditQpo.Top + 396
            labWfyEditQpe.Visible = True
            txtWfyEditQpe.Visible = True

            ' Stage 8 starts at 66 × 6 + 22 = 418 and fills 418, 440 and 462.
            labWfyEditQge.Top = Label5.Top + 418
            txtWfyEditQge.Top = txtWfyEditQpo.Top + 418
            labWfyEditQge.Visible = True
            txtWfyEditQge.Visible = True

            labWfyEditQkh.Top = Label5.Top + 440
            txtWfyEditQkh.Top = txtWfyEditQpo.Top + 440
            labWfyEditQkh.Visible = True
            txtWfyEditQkh.Visible = True

            ' labWfyEditQph at + 462 is the last Q-side row for eight stages.
            labWfyEditQph.Top = Label5.Top + 462
            txtWfyEditQph.Top = txtWfyEditQpo.Top + 462
            labWfyEditQph.Visible = True
            txtWfyEditQph.Visible = True

            ' These moves must stay after labWfyEditQph is placed, since they read its Top.
            Label18.Top = labWfyEditQph.Top + 22
            Label21.Top = labWfyEditQph.Top + 44
            ' Label19 reaches Label5.Top + 528, which is 66 × 8. Label18 and Label21 sit at + 484
            ' and + 506.
            Label19.Top = labWfyEditQph.Top + 66

            txtWfyEditZd.Top = txtWfyEditQph.Top + 22
            txtWfyEditZko.Top = txtWfyEditQph.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 528.
            txtWfyEditZpo.Top = txtWfyEditQph.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            labWfyEditZgv.Top = Label19.Top + 286
            txtWfyEditZgv.Top = txtWfyEditZpo.Top + 286
            labWfyEditZgv.Visible = True
            txtWfyEditZgv.Visible = True

            labWfyEditZkx.Top = Label19.Top + 308
            txtWfyEditZkx.Top = txtWfyEditZpo.Top + 308
            labWfyEditZkx.Visible = True
            txtWfyEditZkx.Visible = True

            labWfyEditZpx.Top = Label19.Top + 330
            txtWfyEditZpx.Top = txtWfyEditZpo.Top + 330
            labWfyEditZpx.Visible = True
            txtWfyEditZpx.Visible = True

            labWfyEditZgx.Top = Label19.Top + 352
            txtWfyEditZgx.Top = txtWfyEditZpo.Top + 352
            labWfyEditZgx.Visible = True
            txtWfyEditZgx.Visible = True

            labWfyEditZke.Top = Label19.Top + 374
            txtWfyEditZke.Top = txtWfyEditZpo.Top + 374
            labWfyEditZke.Visible = True
            txtWfyEditZke.Visible = True

            labWfyEditZpe.Top = Label19.Top + 396
            txtWfyEditZpe.Top = txtWfyEditZpo.Top + 396
            labWfyEditZpe.Visible = True
            txtWfyEditZpe.Visible = True

            ' Z stage 8 starts at + 418 below the Z anchors.
            labWfyEditZge.Top = Label19.Top + 418
            txtWfyEditZge.Top = txtWfyEditZpo.Top + 418
            labWfyEditZge.Visible = True
            txtWfyEditZge.Visible = True

            labWfyEditZkh.Top = Label19.Top + 440
            txtWfyEditZkh.Top = txtWfyEditZpo.Top + 440
            labWfyEditZkh.Visible = True
            txtWfyEditZkh.Visible = True

            labWfyEditZph.Top = Label19.Top + 462
            txtWfyEditZph.Top = txtWfyEditZpo.Top + 462
            labWfyEditZph.Visible = True
            txtWfyEditZph.Visible = True

            ' OK is at 132 × 8 - 44 = 1012 below Label5.
            butWfyEditOk.Top = Label19.Top + 484
            ' Cancel is at txtWfyEditQpo.Top + 528 + 484 + 3 = 1015.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 484 + 3

            ' The Z block begins at index 3n = 24.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            txtWfyEditQgv.Text = steArr(15)
            txtWfyEditQkx.Text = steArr(16)
            txtWfyEditQpx.Text = steArr(17)

            txtWfyEditQgx.Text = steArr(18)
            txtWfyEditQke.Text = steArr(19)
            txtWfyEditQpe.Text = steArr(20)

            ' Q stage 8 takes indexes 21 to 23.
            txtWfyEditQge.Text = steArr(21)
            txtWfyEditQkh.Text = steArr(22)
            txtWfyEditQph.Text = steArr(23)

            ' The Z base starts at 3n = 24.
            txtWfyEditZd.Text = steArr(24)
            txtWfyEditZko.Text = steArr(25)
            txtWfyEditZpo.Text = steArr(26)

            txtWfyEditZgo.Text = steArr(27)
            txtWfyEditZkt.Text = steArr(28)
            txtWfyEditZpt.Text = steArr(29)

            txtWfyEditZgt.Text = steArr(30)
            txtWfyEditZks.Text = steArr(31)
            txtWfyEditZps.Text = steArr(32)

            txtWfyEditZgs.Text = steArr(33)
            txtWfyEditZkf.Text = steArr(34)
            txtWfyEditZpf.Text = steArr(35)

            txtWfyEditZgf.Text = steArr(36)
            txtWfyEditZkv.Text = steArr(37)
            txtWfyEditZpv.Text = steArr(38)

            txtWfyEditZgv.Text = steArr(39)
            txtWfyEditZkx.Text = steArr(40)
            txtWfyEditZpx.Text = steArr(41)

            txtWfyEditZgx.Text = steArr(42)
            txtWfyEditZke.Text = steArr(43)
            txtWfyEditZpe.Text = steArr(44)

            ' Z stage 8 takes 45 to 47; index 47 is 6n - 1.
            txtWfyEditZge.Text = steArr(45)
            txtWfyEditZkh.Text = steArr(46)
            txtWfyEditZph.Text = steArr(47)


        ElseIf wftj = 9 Then      '九幅设计(八个断高)
            ' Nine stages: twenty-four added rows per side, with the last at +528 and the buttons
            ' at +550. Q uses 0 to 26 and Z uses 27 to 53, so the record needs at least 54 values.
            labWfyEditQgo.Top = Label5.Top + 22
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            labWfyEditQgv.Top = Label5.Top + 286
            txtWfyEditQgv.Top = txtWfyEditQpo.Top + 286
            labWfyEditQgv.Visible = True
            txtWfyEditQgv.Visible = True

            labWfyEditQkx.Top = Label5.Top + 308
            txtWfyEditQkx.Top = txtWfyEditQpo.Top + 308
            labWfyEditQkx.Visible = True
            txtWfyEditQkx.Visible = True

            labWfyEditQpx.Top = Label5.Top + 330
            txtWfyEditQpx.Top = txtWfyEditQpo.Top + 330
            labWfyEditQpx.Visible = True
            txtWfyEditQpx.Visible = True

            labWfyEditQgx.Top = Label5.Top + 352
            txtWfyEditQgx.Top = txtWfyEditQpo.Top + 352
            labWfyEditQgx.Visible = True
            txtWfyEditQgx.Visible = True

            labWfyEditQke.Top = Label5.Top + 374
            txtWfyEditQke.Top = txtWfyEditQpo.Top + 374
            labWfyEditQke.Visible = True
            txtWfyEditQke.Visible = True

            labWfyEditQpe.Top = Label5.Top + 396
            txtWfyEditQpe.Top = txtWfyEditQpo.Top + 396
            labWfyEditQpe.Visible = True
            txtWfyEditQpe.Visible = True

            labWfyEditQge.Top = Label5.Top + 418
            txtWfyEditQge.Top = txtWfyEditQpo.Top + 418
            labWfyEditQge.Visible = True
            txtWfyEditQge.Visible = True

            labWfyEditQkh.Top = Label5.Top + 440
            txtWfyEditQkh.Top = txtWfyEditQpo.Top + 440
            labWfyEditQkh.Visible = True
            txtWfyEditQkh.Visible = True

            labWfyEditQph.Top = Label5.Top + 462
            txtWfyEditQph.Top = txtWfyEditQpo.Top + 462
            labWfyEditQph.Visible = True
            txtWfyEditQph.Visible = True

            ' Stage 9 starts at 66 × 7 + 22 = 484 and fills 484, 506 and 528.
            labWfyEditQgh.Top = Label5.Top + 484
            txtWfyEditQgh.Top = txtWfyEditQpo.Top + 484
            labWfyEditQgh.Visible = True
            txtWfyEditQgh.Visible = True

            labWfyEditQkn.Top = Label5.Top + 506
            txtWfyEditQkn.Top = txtWfyEditQpo.Top + 506
            labWfyEditQkn.Visible = True
            txtWfyEditQkn.Visible = True

            ' labWfyEditQpn at + 528 is the last Q-side row for nine stages.
            labWfyEditQpn.Top = Label5.Top + 528
            txtWfyEditQpn.Top = txtWfyEditQpo.Top + 528
            labWfyEditQpn.Visible = True
            txtWfyEditQpn.Visible = True

            ' These moves must stay after labWfyEditQpn is placed, since they read its Top.
            Label18.Top = labWfyEditQpn.Top + 22
            Label21.Top = labWfyEditQpn.Top + 44
            ' Label19 reaches Label5.Top + 594, which is 66 × 9. Label18 and Label21 sit at + 550
            ' and + 572.
            Label19.Top = labWfyEditQpn.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpn.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpn.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 594.
            txtWfyEditZpo.Top = txtWfyEditQpn.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            labWfyEditZgv.Top = Label19.Top + 286
            txtWfyEditZgv.Top = txtWfyEditZpo.Top + 286
            labWfyEditZgv.Visible = True
            txtWfyEditZgv.Visible = True

            labWfyEditZkx.Top = Label19.Top + 308
            txtWfyEditZkx.Top = txtWfyEditZpo.Top + 308
            labWfyEditZkx.Visible = True
            txtWfyEditZkx.Visible = True

            labWfyEditZpx.Top = Label19.Top + 330
            txtWfyEditZpx.Top = txtWfyEditZpo.Top + 330
            labWfyEditZpx.Visible = True
            txtWfyEditZpx.Visible = True

            labWfyEditZgx.Top = Label19.Top + 352
            txtWfyEditZgx.Top = txtWfyEditZpo.Top + 352
            labWfyEditZgx.Visible = True
            txtWfyEditZgx.Visible = True

            labWfyEditZke.Top = Label19.Top + 374
            txtWfyEditZke.Top = txtWfyEditZpo.Top + 374
            labWfyEditZke.Visible = True
            txtWfyEditZke.Visible = True

            labWfyEditZpe.Top = Label19.Top + 396
            txtWfyEditZpe.Top = txtWfyEditZpo.Top + 396
            labWfyEditZpe.Visible = True
            txtWfyEditZpe.Visible = True

            labWfyEditZge.Top = Label19.Top + 418
            txtWfyEditZge.Top = txtWfyEditZpo.Top + 418
            labWfyEditZge.Visible = True
            txtWfyEditZge.Visible = True

            labWfyEditZkh.Top = Label19.Top + 440
            txtWfyEditZkh.Top = txtWfyEditZpo.Top + 440
            labWfyEditZkh.Visible = True
            txtWfyEditZkh.Visible = True

            labWfyEditZph.Top = Label19.Top + 462
            txtWfyEditZph.Top = txtWfyEditZpo.Top + 462
            labWfyEditZph.Visible = True
            txtWfyEditZph.Visible = True

            ' Z stage 9 starts at + 484 below the Z anchors.
            labWfyEditZgh.Top = Label19.Top + 484
            txtWfyEditZgh.Top = txtWfyEditZpo.Top + 484
            labWfyEditZgh.Visible = True
            txtWfyEditZgh.Visible = True

            labWfyEditZkn.Top = Label19.Top + 506
            txtWfyEditZkn.Top = txtWfyEditZpo.Top + 506
            labWfyEditZkn.Visible = True
            txtWfyEditZkn.Visible = True

            labWfyEditZpn.Top = Label19.Top + 528
            txtWfyEditZpn.Top = txtWfyEditZpo.Top + 528
            labWfyEditZpn.Visible = True
            txtWfyEditZpn.Visible = True

            ' OK is at 132 × 9 - 44 = 1144 below Label5.
            butWfyEditOk.Top = Label19.Top + 550
            ' Cancel is at txtWfyEditQpo.Top + 594 + 550 + 3 = 1147.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 550 + 3

            ' The Z block begins at index 3n = 27.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            txtWfyEditQgv.Text = steArr(15)
            txtWfyEditQkx.Text = steArr(16)
            txtWfyEditQpx.Text = steArr(17)

            txtWfyEditQgx.Text = steArr(18)
            txtWfyEditQke.Text = steArr(19)
            txtWfyEditQpe.Text = steArr(20)

            txtWfyEditQge.Text = steArr(21)
            txtWfyEditQkh.Text = steArr(22)
            txtWfyEditQph.Text = steArr(23)

            ' Q stage 9 takes indexes 24 to 26.
            txtWfyEditQgh.Text = steArr(24)
            txtWfyEditQkn.Text = steArr(25)
            txtWfyEditQpn.Text = steArr(26)

            ' The Z base starts at 3n = 27.
            txtWfyEditZd.Text = steArr(27)
            txtWfyEditZko.Text = steArr(28)
            txtWfyEditZpo.Text = steArr(29)

            txtWfyEditZgo.Text = steArr(30)
            txtWfyEditZkt.Text = steArr(31)
            txtWfyEditZpt.Text = steArr(32)

            txtWfyEditZgt.Text = steArr(33)
            txtWfyEditZks.Text = steArr(34)
            txtWfyEditZps.Text = steArr(35)

            txtWfyEditZgs.Text = steArr(36)
            txtWfyEditZkf.Text = steArr(37)
            txtWfyEditZpf.Text = steArr(38)

            txtWfyEditZgf.Text = steArr(39)
            txtWfyEditZkv.Text = steArr(40)
            txtWfyEditZpv.Text = steArr(41)

            txtWfyEditZgv.Text = steArr(42)
            txtWfyEditZkx.Text = steArr(43)
            txtWfyEditZpx.Text = steArr(44)

            txtWfyEditZgx.Text = steArr(45)
            txtWfyEditZke.Text = steArr(46)
            txtWfyEditZpe.Text = steArr(47)

            txtWfyEditZge.Text = steArr(48)
            txtWfyEditZkh.Text = steArr(49)
            txtWfyEditZph.Text = steArr(50)

            ' Z stage 9 takes 51 to 53; index 53 is 6n - 1.
            txtWfyEditZgh.Text = steArr(51)
            txtWfyEditZkn.Text = steArr(52)
            txtWfyEditZpn.Text = steArr(53)

        ElseIf wftj = 10 Then     '十幅设计(九个断高)
            ' Ten stages is the highest count handled; any larger wftj falls to the Else branch.
            ' Twenty-seven rows are added per side, with the last at +594 and the buttons at +616.
            ' Q uses 0 to 29 and Z uses 30 to 59, so the record needs at least 60 values.
            labWfyEditQgo.Top = Label5.Top + 22
            ' This branch places every stage row that exists. Each stage control below appears in
            ' no other branch's text fill, so it is the only place those controls are moved and
            ' filled.
            txtWfyEditQgo.Top = txtWfyEditQpo.Top + 22
            labWfyEditQgo.Visible = True
            txtWfyEditQgo.Visible = True

            labWfyEditQkt.Top = Label5.Top + 44
            txtWfyEditQkt.Top = txtWfyEditQpo.Top + 44
            labWfyEditQkt.Visible = True
            txtWfyEditQkt.Visible = True

            labWfyEditQpt.Top = Label5.Top + 66
            txtWfyEditqpt.Top = txtWfyEditQpo.Top + 66
            labWfyEditQpt.Visible = True
            txtWfyEditqpt.Visible = True

            labWfyEditQgt.Top = Label5.Top + 88
            txtWfyEditQgt.Top = txtWfyEditQpo.Top + 88
            labWfyEditQgt.Visible = True
            txtWfyEditQgt.Visible = True

            labWfyEditQks.Top = Label5.Top + 110
            txtWfyEditQks.Top = txtWfyEditQpo.Top + 110
            labWfyEditQks.Visible = True
            txtWfyEditQks.Visible = True

            labWfyEditQps.Top = Label5.Top + 132
            txtWfyEditQps.Top = txtWfyEditQpo.Top + 132
            labWfyEditQps.Visible = True
            txtWfyEditQps.Visible = True

            labWfyEditQgs.Top = Label5.Top + 154
            txtWfyEditQgs.Top = txtWfyEditQpo.Top + 154
            labWfyEditQgs.Visible = True
            txtWfyEditQgs.Visible = True

            labWfyEditQkf.Top = Label5.Top + 176
            txtWfyEditQkf.Top = txtWfyEditQpo.Top + 176
            labWfyEditQkf.Visible = True
            txtWfyEditQkf.Visible = True

            labWfyEditQpf.Top = Label5.Top + 198
            txtWfyEditQpf.Top = txtWfyEditQpo.Top + 198
            labWfyEditQpf.Visible = True
            txtWfyEditQpf.Visible = True

            labWfyEditQgf.Top = Label5.Top + 220
            txtWfyEditQgf.Top = txtWfyEditQpo.Top + 220
            labWfyEditQgf.Visible = True
            txtWfyEditQgf.Visible = True

            labWfyEditQkv.Top = Label5.Top + 242
            txtWfyEditQkv.Top = txtWfyEditQpo.Top + 242
            labWfyEditQkv.Visible = True
            txtWfyEditQkv.Visible = True

            labWfyEditQpv.Top = Label5.Top + 264
            txtWfyEditQpv.Top = txtWfyEditQpo.Top + 264
            labWfyEditQpv.Visible = True
            txtWfyEditQpv.Visible = True

            labWfyEditQgv.Top = Label5.Top + 286
            txtWfyEditQgv.Top = txtWfyEditQpo.Top + 286
            labWfyEditQgv.Visible = True
            txtWfyEditQgv.Visible = True

            labWfyEditQkx.Top = Label5.Top + 308
            txtWfyEditQkx.Top = txtWfyEditQpo.Top + 308
            labWfyEditQkx.Visible = True
            txtWfyEditQkx.Visible = True

            labWfyEditQpx.Top = Label5.Top + 330
            txtWfyEditQpx.Top = txtWfyEditQpo.Top + 330
            labWfyEditQpx.Visible = True
            txtWfyEditQpx.Visible = True

            labWfyEditQgx.Top = Label5.Top + 352
            txtWfyEditQgx.Top = txtWfyEditQpo.Top + 352
            labWfyEditQgx.Visible = True
            txtWfyEditQgx.Visible = True

            labWfyEditQke.Top = Label5.Top + 374
            txtWfyEditQke.Top = txtWfyEditQpo.Top + 374
            labWfyEditQke.Visible = True
            txtWfyEditQke.Visible = True

            labWfyEditQpe.Top = Label5.Top + 396
            txtWfyEditQpe.Top = txtWfyEditQpo.Top + 396
            labWfyEditQpe.Visible = True
            txtWfyEditQpe.Visible = True

            labWfyEditQge.Top = Label5.Top + 418
            txtWfyEditQge.Top = txtWfyEditQpo.Top + 418
            labWfyEditQge.Visible = True
            txtWfyEditQge.Visible = True

            labWfyEditQkh.Top = Label5.Top + 440
            txtWfyEditQkh.Top = txtWfyEditQpo.Top + 440
            labWfyEditQkh.Visible = True
            txtWfyEditQkh.Visible = True

            labWfyEditQph.Top = Label5.Top + 462
            txtWfyEditQph.Top = txtWfyEditQpo.Top + 462
            labWfyEditQph.Visible = True
            txtWfyEditQph.Visible = True

            labWfyEditQgh.Top = Label5.Top + 484
            txtWfyEditQgh.Top = txtWfyEditQpo.Top + 484
            labWfyEditQgh.Visible = True
            txtWfyEditQgh.Visible = True

            labWfyEditQkn.Top = Label5.Top + 506
            txtWfyEditQkn.Top = txtWfyEditQpo.Top + 506
            labWfyEditQkn.Visible = True
            txtWfyEditQkn.Visible = True

            labWfyEditQpn.Top = Label5.Top + 528
            txtWfyEditQpn.Top = txtWfyEditQpo.Top + 528
            labWfyEditQpn.Visible = True
            txtWfyEditQpn.Visible = True

            ' Stage 10 starts at 66 × 8 + 22 = 550 and fills 550, 572 and 594.
            labWfyEditQgn.Top = Label5.Top + 550
            txtWfyEditQgn.Top = txtWfyEditQpo.Top + 550
            labWfyEditQgn.Visible = True
            txtWfyEditQgn.Visible = True

            labWfyEditQkz.Top = Label5.Top + 572
            txtWfyEditQkz.Top = txtWfyEditQpo.Top + 572
            labWfyEditQkz.Visible = True
            txtWfyEditQkz.Visible = True

            ' labWfyEditQpz at + 594 is the last Q-side row for ten stages.
            labWfyEditQpz.Top = Label5.Top + 594
            txtWfyEditQpz.Top = txtWfyEditQpo.Top + 594
            labWfyEditQpz.Visible = True
            txtWfyEditQpz.Visible = True

            ' These moves must stay after labWfyEditQpz is placed, since they read its Top.
            Label18.Top = labWfyEditQpz.Top + 22
            Label21.Top = labWfyEditQpz.Top + 44
            ' Label19 reaches Label5.Top + 660, which is 66 × 10. Label18 and Label21 sit at + 616
            ' and + 638.
            Label19.Top = labWfyEditQpz.Top + 66

            txtWfyEditZd.Top = txtWfyEditQpz.Top + 22
            txtWfyEditZko.Top = txtWfyEditQpz.Top + 44
            ' txtWfyEditZpo reaches txtWfyEditQpo.Top + 660, the largest offset any Z anchor gets.
            txtWfyEditZpo.Top = txtWfyEditQpz.Top + 66

            labWfyEditZgo.Top = Label19.Top + 22
            txtWfyEditZgo.Top = txtWfyEditZpo.Top + 22
            labWfyEditZgo.Visible = True
            txtWfyEditZgo.Visible = True

            labWfyEditZkt.Top = Label19.Top + 44
            txtWfyEditZkt.Top = txtWfyEditZpo.Top + 44
            labWfyEditZkt.Visible = True
            txtWfyEditZkt.Visible = True

            labWfyEditZpt.Top = Label19.Top + 66
            txtWfyEditZpt.Top = txtWfyEditZpo.Top + 66
            labWfyEditZpt.Visible = True
            txtWfyEditZpt.Visible = True

            labWfyEditZgt.Top = Label19.Top + 88
            txtWfyEditZgt.Top = txtWfyEditZpo.Top + 88
            labWfyEditZgt.Visible = True
            txtWfyEditZgt.Visible = True

            labWfyEditZks.Top = Label19.Top + 110
            txtWfyEditZks.Top = txtWfyEditZpo.Top + 110
            labWfyEditZks.Visible = True
            txtWfyEditZks.Visible = True

            labWfyEditZps.Top = Label19.Top + 132
            txtWfyEditZps.Top = txtWfyEditZpo.Top + 132
            labWfyEditZps.Visible = True
            txtWfyEditZps.Visible = True

            labWfyEditZgs.Top = Label19.Top + 154
            txtWfyEditZgs.Top = txtWfyEditZpo.Top + 154
            labWfyEditZgs.Visible = True
            txtWfyEditZgs.Visible = True

            labWfyEditZkf.Top = Label19.Top + 176
            txtWfyEditZkf.Top = txtWfyEditZpo.Top + 176
            labWfyEditZkf.Visible = True
            txtWfyEditZkf.Visible = True

            labWfyEditZpf.Top = Label19.Top + 198
            txtWfyEditZpf.Top = txtWfyEditZpo.Top + 198
            labWfyEditZpf.Visible = True
            txtWfyEditZpf.Visible = True

            labWfyEditZgf.Top = Label19.Top + 220
            txtWfyEditZgf.Top = txtWfyEditZpo.Top + 220
            labWfyEditZgf.Visible = True
            txtWfyEditZgf.Visible = True

            labWfyEditZkv.Top = Label19.Top + 242
            txtWfyEditZkv.Top = txtWfyEditZpo.Top + 242
            labWfyEditZkv.Visible = True
            txtWfyEditZkv.Visible = True

            labWfyEditZpv.Top = Label19.Top + 264
            txtWfyEditZpv.Top = txtWfyEditZpo.Top + 264
            labWfyEditZpv.Visible = True
            txtWfyEditZpv.Visible = True

            labWfyEditZgv.Top = Label19.Top + 286
            txtWfyEditZgv.Top = txtWfyEditZpo.Top + 286
            labWfyEditZgv.Visible = True
            txtWfyEditZgv.Visible = True

            labWfyEditZkx.Top = Label19.Top + 308
            txtWfyEditZkx.Top = txtWfyEditZpo.Top + 308
            labWfyEditZkx.Visible = True
            txtWfyEditZkx.Visible = True

            labWfyEditZpx.Top = Label19.Top + 330
            txtWfyEditZpx.Top = txtWfyEditZpo.Top + 330
            labWfyEditZpx.Visible = True
            txtWfyEditZpx.Visible = True

            labWfyEditZgx.Top = Label19.Top + 352
            txtWfyEditZgx.Top = txtWfyEditZpo.Top + 352
            labWfyEditZgx.Visible = True
            txtWfyEditZgx.Visible = True

            labWfyEditZke.Top = Label19.Top + 374
            txtWfyEditZke.Top = txtWfyEditZpo.Top + 374
            labWfyEditZke.Visible = True
            txtWfyEditZke.Visible = True

            labWfyEditZpe.Top = Label19.Top + 396
            txtWfyEditZpe.Top = txtWfyEditZpo.Top + 396
            labWfyEditZpe.Visible = True
            txtWfyEditZpe.Visible = True

            labWfyEditZge.Top = Label19.Top + 418
            txtWfyEditZge.Top = txtWfyEditZpo.Top + 418
            labWfyEditZge.Visible = True
            txtWfyEditZge.Visible = True

            labWfyEditZkh.Top = Label19.Top + 440
            txtWfyEditZkh.Top = txtWfyEditZpo.Top + 440
            labWfyEditZkh.Visible = True
            txtWfyEditZkh.Visible = True

            labWfyEditZph.Top = Label19.Top + 462
            txtWfyEditZph.Top = txtWfyEditZpo.Top + 462
            labWfyEditZph.Visible = True
            txtWfyEditZph.Visible = True

            labWfyEditZgh.Top = Label19.Top + 484
            txtWfyEditZgh.Top = txtWfyEditZpo.Top + 484
            labWfyEditZgh.Visible = True
            txtWfyEditZgh.Visible = True

            labWfyEditZkn.Top = Label19.Top + 506
            txtWfyEditZkn.Top = txtWfyEditZpo.Top + 506
            labWfyEditZkn.Visible = True
            txtWfyEditZkn.Visible = True

            labWfyEditZpn.Top = Label19.Top + 528
            txtWfyEditZpn.Top = txtWfyEditZpo.Top + 528
            labWfyEditZpn.Visible = True
            txtWfyEditZpn.Visible = True

            ' Z stage 10 starts at + 550 below the Z anchors.
            labWfyEditZgn.Top = Label19.Top + 550
            txtWfyEditZgn.Top = txtWfyEditZpo.Top + 550
            labWfyEditZgn.Visible = True
            txtWfyEditZgn.Visible = True

            labWfyEditZkz.Top = Label19.Top + 572
            txtWfyEditZkz.Top = txtWfyEditZpo.Top + 572
            labWfyEditZkz.Visible = True
            txtWfyEditZkz.Visible = True

            labWfyEditZpz.Top = Label19.Top + 594
            txtWfyEditZpz.Top = txtWfyEditZpo.Top + 594
            labWfyEditZpz.Visible = True
            txtWfyEditZpz.Visible = True

            ' The offset is 66 × 9 + 22 = 616, one row below labWfyEditZpz at +594.
            butWfyEditOk.Top = Label19.Top + 616

            ' Cancel is at txtWfyEditQpo.Top + 660 + 616 + 3 = 1279, and OK at Label5.Top + 1276,
            ' the lowest either button is placed.
            butWfyEditCancel.Top = txtWfyEditZpo.Top + 616 + 3

            ' The Z block begins at index 3n = 30.
            txtWfyEditQd.Text = steArr(0)
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            txtWfyEditQgo.Text = steArr(3)
            txtWfyEditQkt.Text = steArr(4)
            txtWfyEditqpt.Text = steArr(5)

            txtWfyEditQgt.Text = steArr(6)
            txtWfyEditQks.Text = steArr(7)
            txtWfyEditQps.Text = steArr(8)

            txtWfyEditQgs.Text = steArr(9)
            txtWfyEditQkf.Text = steArr(10)
            txtWfyEditQpf.Text = steArr(11)

            txtWfyEditQgf.Text = steArr(12)
            txtWfyEditQkv.Text = steArr(13)
            txtWfyEditQpv.Text = steArr(14)

            txtWfyEditQgv.Text = steArr(15)
            txtWfyEditQkx.Text = steArr(16)
            txtWfyEditQpx.Text = steArr(17)

            txtWfyEditQgx.Text = steArr(18)
            txtWfyEditQke.Text = steArr(19)
            txtWfyEditQpe.Text = steArr(20)

            txtWfyEditQge.Text = steArr(21)
            txtWfyEditQkh.Text = steArr(22)
            txtWfyEditQph.Text = steArr(23)

            txtWfyEditQgh.Text = steArr(24)
            txtWfyEditQkn.Text = steArr(25)
            txtWfyEditQpn.Text = steArr(26)

            ' Q stage 10 takes indexes 27 to 29.
            txtWfyEditQgn.Text = steArr(27)
            txtWfyEditQkz.Text = steArr(28)
            txtWfyEditQpz.Text = steArr(29)

            ' The Z base starts at 3n = 30.
            txtWfyEditZd.Text = steArr(30)
            txtWfyEditZko.Text = steArr(31)
            txtWfyEditZpo.Text = steArr(32)

            txtWfyEditZgo.Text = steArr(33)
            txtWfyEditZkt.Text = steArr(34)
            txtWfyEditZpt.Text = steArr(35)

            txtWfyEditZgt.Text = steArr(36)
            txtWfyEditZks.Text = steArr(37)
            txtWfyEditZps.Text = steArr(38)

            txtWfyEditZgs.Text = steArr(39)
            txtWfyEditZkf.Text = steArr(40)
            txtWfyEditZpf.Text = steArr(41)

            txtWfyEditZgf.Text = steArr(42)
            txtWfyEditZkv.Text = steArr(43)
            txtWfyEditZpv.Text = steArr(44)

            txtWfyEditZgv.Text = steArr(45)
            txtWfyEditZkx.Text = steArr(46)
            txtWfyEditZpx.Text = steArr(47)

            txtWfyEditZgx.Text = steArr(48)
            txtWfyEditZke.Text = steArr(49)
            txtWfyEditZpe.Text = steArr(50)

            txtWfyEditZge.Text = steArr(51)
            txtWfyEditZkh.Text = steArr(52)
            txtWfyEditZph.Text = steArr(53)

            txtWfyEditZgh.Text = steArr(54)
            txtWfyEditZkn.Text = steArr(55)
            txtWfyEditZpn.Text = steArr(56)

            ' Z stage 10 takes 57 to 59; index 59 is 6n - 1, the highest index read anywhere in
            ' this handler.
            txtWfyEditZgn.Text = steArr(57)
            txtWfyEditZkz.Text = steArr(58)
            txtWfyEditZpz.Text = steArr(59)

        Else
            ' Any wftj outside 2 to 10, including 0 and 1, ends up here. Only the six base values
            ' are read: 0 to 2 for Q and 3 to 5 for Z. No control is moved or shown, so the
            ' buttons stay at their designer positions. Stage textboxes are not filled, so they
            ' keep whatever text they already have.
            txtWfyEditQd.Text = steArr(0)
            ' With n = 1 in the 6n pattern, Q takes 0 to 2 and Z takes 3 to 5, which is exactly
            ' what is read here. A one-stage record therefore loads the same way it would if
            ' one-stage handling had its own branch.
            txtWfyEditQko.Text = steArr(1)
            txtWfyEditQpo.Text = steArr(2)

            ' txtWfyEditZd, txtWfyEditZko and txtWfyEditZpo keep their designer Top here, because
            ' the Z anchors are moved only inside the numbered branches.
            txtWfyEditZd.Text = steArr(3)
            txtWfyEditZko.Text = steArr(4)
            ' Index 5 is the last one read, so six values are the minimum. A record written for
            ' more stages still loads, but only its first six values appear, and for a two-stage
            ' record the Q stage-2 values at 3 to 5 land in the Z base textboxes.
            txtWfyEditZpo.Text = steArr(5)
        End If

    End Sub
#End Region
End Class
