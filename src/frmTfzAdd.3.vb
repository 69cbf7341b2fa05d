Partial Public Class frmTfzAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once as the form loads, in two stages: read the last saved record, then pick a layout
    ''' and pre-fill by Calc.tftj. Nothing here catches exceptions. A missing file or a record with
    ''' too few fields therefore raises an exception out of Load instead of showing the form
    ''' half-filled.
    ''' </summary>
    Private Sub frmTfzAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '左幅填方参数
        Dim fsTfz As New System.IO.FileStream(Calc.AppPath & "参数文件\" & Calc.openFileName & "\" & "左幅填方参数.txt", IO.FileMode.Open)
        ' Whole text of the parameter file; an empty string selects the layout-only branch further
        ' down.
        Dim strData As String
        ' Lines of the file; each line is one comma-separated record.
        Dim strd() As String
        ' Fields of the last record. Every pre-fill below indexes into this array directly, so its
        ' length must reach the highest index the chosen mode reads.
        Dim ar() As String
        ' Encoding.Default is the system's default code page, so the file must have been written
        ' with the same encoding for the Chinese-free numeric fields and any text to read back
        ' unchanged.
        Dim srData As New System.IO.StreamReader(fsTfz, System.Text.Encoding.Default)
        ' The file is read in one pass; only its final record is used afterwards.
        strData = srData.ReadToEnd().ToString
        ' Closing the reader also closes the underlying FileStream; the next Close is then a no-op
        ' rather than an error.
        srData.Close()
        fsTfz.Close()
        ' Splitting on vbCrLf yields one element per line plus a trailing empty element when the
        ' text ends with a line break.
        strd = Split(strData, vbCrLf)
        ' An empty file has no record to copy, so it falls to the Else branch that only arranges
        ' controls.
        If strData <> "" Then
            ' Length - 2 skips the empty element after the final line break. For example, the text
            ' "a,b" CrLf "c,d" CrLf splits into {"a,b", "c,d", ""}; Length is 3, index 1 gives
            ' "c,d", and ar becomes {"c", "d"}. This relies on every record, including the last,
            ' ending with CrLf.
            ar = Split(strd(strd.Length - 2), ",")
            ' Calc.tftj chooses how many parameter rows each side shows: 2 adds three rows per
            ' side, 3 adds six, 4 adds nine, 5 adds twelve; any other value keeps the designer
            ' layout.
            If Calc.tftj = 2 Then
                '左幅土方挖填表带护肩，护彯底宽
                labTfzAddQgo.Top = Label5.Top + 22
                ' Labels step down from Label5 while boxes step down from txtTfzAddQpo. The two
                ' columns therefore line up row by row only as far as those two anchors already
                ' share a row in the designer. Neither anchor is moved in this method.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                ' Second added row, 44 pixels below the anchors; with Label5.Top = 100 this label
                ' lands at 144.
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                ' Third and last added Q row in mode 2; with Label5.Top = 100 it lands at 166.
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                ' The heading labels must follow the last visible Q row, or they would overlap it.
                ' With Qpt at 166, Label18 goes to 188, Label21 to 210 and Label19 to 232.
                Label18.Top = labTfzAddQpt.Top + 22
                Label21.Top = labTfzAddQpt.Top + 22 * 2
                Label19.Top = labTfzAddQpt.Top + 22 * 3
                ' The three base Z boxes follow the last Q box. These moves must run before the Z
                ' extras below, because those read txtTfzAddZpo.Top as their origin.
                txtTfzAddZd.Top = txtTfzAddqpt.Top + 22
                txtTfzAddZko.Top = txtTfzAddqpt.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddqpt.Top + 22 * 3
                ' Z extra labels step from Label19, which was repositioned above. Reading it
                ' before that move would stack them over the Q rows.
                labTfzAddZgo.Top = Label19.Top + 22
                ' Z extra boxes use the freshly moved txtTfzAddZpo as origin, mirroring how Q
                ' boxes use txtTfzAddQpo.
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                ' OK sits one row below the last Z extra: three added rows plus one gives 22 * 4.
                ' With Label19 at 232 that is 320.
                butTfzAddOk.Top = Label19.Top + 22 * 4
                ' Cancel takes the same row, measured from the box column, with 3 extra pixels of
                ' downward offset.
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 4 + 3
                '左幅土方挖填表带护肩，护彯底宽
                txtTfzAddQd.Text = ar(6)
                ' Mode 2 fills the Q boxes from ar(6) through ar(11), the second group of six
                ' values in the record. ar(0) to ar(5) are not read here. The record needs at
                ' least twelve fields or an IndexOutOfRangeException ends Load.
                txtTfzAddQko.Text = ar(7)
                txtTfzAddQpo.Text = ar(8)
                txtTfzAddQgo.Text = ar(9)
                txtTfzAddQkt.Text = ar(10)
                txtTfzAddqpt.Text = ar(11)
                '左幅土方挖填表带护肩，护彯底宽
                txtTfzAddZd.Text = ""
                ' Every Z box is emptied so the new row starts blank for that side, whatever the
                ' designer text was. The Zd box then receives focus as the first field to type.
                txtTfzAddZko.Text = ""
                txtTfzAddZpo.Text = ""
                txtTfzAddZgo.Text = ""
                txtTfzAddZkt.Text = ""
                txtTfzAddZpt.Text = ""
                '左幅土方挖填表带护肩，护彯底宽
                txtTfzAddZd.Focus()
                '左幅土方挖填表带护肩，护彯底宽
            ElseIf Calc.tftj = 3 Then
                '左幅土方挖填表带护肩，护彯底宽，土路肩
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 3 builds the same first three added rows as mode 2, then continues with
                ' three more.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                ' Offsets count rows from the anchors: row k is at 22 * k, so this second row sits
                ' 44 pixels down.
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                ' Qgt, Qks and Qps take rows 4 to 6. Everything after them moves 66 pixels further
                ' down than in mode 2.
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                ' Qps is now the last Q row; the heading and Z base boxes are computed from it
                ' instead of from Qpt.
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                ' With Label5.Top = 100, Qps is at 232, so Label18 goes to 254, Label21 to 276 and
                ' Label19 to 298.
                Label18.Top = labTfzAddQps.Top + 22
                Label21.Top = labTfzAddQps.Top + 22 * 2
                Label19.Top = labTfzAddQps.Top + 22 * 3
                ' Z base boxes follow the Qps box. This must run before the Z extras read
                ' txtTfzAddZpo.Top.
                txtTfzAddZd.Top = txtTfzAddQps.Top + 22
                txtTfzAddZko.Top = txtTfzAddQps.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQps.Top + 22 * 3
                ' Z extras again step from the repositioned Label19 and txtTfzAddZpo.
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                ' The three rows beyond mode 2 on the Z side, at offsets 4 to 6, mirror Qgt, Qks
                ' and Qps.
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                ' Six added Z rows plus one gives 22 * 7. With Label19 at 298 the OK button lands
                ' at 452.
                butTfzAddOk.Top = Label19.Top + 22 * 7
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 7 + 3
                '左幅土方挖填表带护肩，护彯底宽，土路肩
                txtTfzAddQd.Text = ar(9)
                ' Mode 3 fills nine Q boxes from ar(9) through ar(17), the second block of nine.
                ' The record therefore needs at least eighteen fields.
                txtTfzAddQko.Text = ar(10)
                txtTfzAddQpo.Text = ar(11)
                txtTfzAddQgo.Text = ar(12)
                txtTfzAddQkt.Text = ar(13)
                txtTfzAddqpt.Text = ar(14)
                txtTfzAddQgt.Text = ar(15)
                txtTfzAddQks.Text = ar(16)
                txtTfzAddQps.Text = ar(17)
                '左幅土方挖填表带护肩，护彯底宽，土路肩
                txtTfzAddZd.Text = ""
                ' All nine visible Z boxes are cleared, so none shows designer text on a fresh
                ' entry.
                txtTfzAddZko.Text = ""
                txtTfzAddZpo.Text = ""
                txtTfzAddZgo.Text = ""
                txtTfzAddZkt.Text = ""
                txtTfzAddZpt.Text = ""
                txtTfzAddZgt.Text = ""
                txtTfzAddZks.Text = ""
                txtTfzAddZps.Text = ""
                '左幅土方挖填表带护肩，护彯底宽，土路肩
                txtTfzAddZd.Focus()
                '左幅土方挖填表带护肩，护彯底宽，土路肩
            ElseIf Calc.tftj = 4 Then
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 4 repeats the six rows of mode 3, then adds Qgs, Qkf and Qpf as rows 7 to
                ' 9.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                ' The three rows added beyond mode 3 start at offset 7; each one pushes the
                ' heading and Z section down another 22 pixels.
                labTfzAddQgs.Top = Label5.Top + 22 * 7
                txtTfzAddQgs.Top = txtTfzAddQpo.Top + 22 * 7
                labTfzAddQgs.Visible = True
                txtTfzAddQgs.Visible = True
                labTfzAddQkf.Top = Label5.Top + 22 * 8
                txtTfzAddQkf.Top = txtTfzAddQpo.Top + 22 * 8
                labTfzAddQkf.Visible = True
                txtTfzAddQkf.Visible = True
                ' Qpf at offset 9 is the last Q row and becomes the origin for the heading and Z
                ' base boxes.
                labTfzAddQpf.Top = Label5.Top + 22 * 9
                txtTfzAddQpf.Top = txtTfzAddQpo.Top + 22 * 9
                labTfzAddQpf.Visible = True
                txtTfzAddQpf.Visible = True
                ' With Label5.Top = 100, Qpf is at 298, so Label19 ends at 364.
                Label18.Top = labTfzAddQpf.Top + 22
                Label21.Top = labTfzAddQpf.Top + 22 * 2
                Label19.Top = labTfzAddQpf.Top + 22 * 3
                ' Z base boxes move before any Z extra reads txtTfzAddZpo.Top; reversing the order
                ' would place the extras from the old position.
                txtTfzAddZd.Top = txtTfzAddQpf.Top + 22
                txtTfzAddZko.Top = txtTfzAddQpf.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQpf.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                ' Z rows 7 to 9 mirror Qgs, Qkf and Qpf.
                labTfzAddZgs.Top = Label19.Top + 22 * 7
                txtTfzAddZgs.Top = txtTfzAddZpo.Top + 22 * 7
                labTfzAddZgs.Visible = True
                txtTfzAddZgs.Visible = True
                labTfzAddZkf.Top = Label19.Top + 22 * 8
                txtTfzAddZkf.Top = txtTfzAddZpo.Top + 22 * 8
                labTfzAddZkf.Visible = True
                txtTfzAddZkf.Visible = True
                labTfzAddZpf.Top = Label19.Top + 22 * 9
                txtTfzAddZpf.Top = txtTfzAddZpo.Top + 22 * 9
                labTfzAddZpf.Visible = True
                txtTfzAddZpf.Visible = True
                ' Nine added Z rows plus one gives 22 * 10. With Label19 at 364 the OK button
                ' lands at 584.
                butTfzAddOk.Top = Label19.Top + 22 * 10
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 10 + 3
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
                txtTfzAddQd.Text = ar(12)
                ' Mode 4 reads ar(12) through ar(23), twelve values. The last record must hold at
                ' least twenty-four fields.
                txtTfzAddQko.Text = ar(13)
                txtTfzAddQpo.Text = ar(14)
                txtTfzAddQgo.Text = ar(15)
                txtTfzAddQkt.Text = ar(16)
                txtTfzAddqpt.Text = ar(17)
                txtTfzAddQgt.Text = ar(18)
                txtTfzAddQks.Text = ar(19)
                txtTfzAddQps.Text = ar(20)
                txtTfzAddQgs.Text = ar(21)
                txtTfzAddQkf.Text = ar(22)
                txtTfzAddQpf.Text = ar(23)
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
                txtTfzAddZd.Text = ""
                ' Twelve Z boxes are cleared, one per visible Z field.
                txtTfzAddZko.Text = ""
                txtTfzAddZpo.Text = ""
                txtTfzAddZgo.Text = ""
                txtTfzAddZkt.Text = ""
                txtTfzAddZpt.Text = ""
                txtTfzAddZgt.Text = ""
                txtTfzAddZks.Text = ""
                txtTfzAddZps.Text = ""
                txtTfzAddZgs.Text = ""
                txtTfzAddZkf.Text = ""
                txtTfzAddZpf.Text = ""
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
                txtTfzAddZd.Focus()
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
            ElseIf Calc.tftj = 5 Then
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 5 builds every row of mode 4, then adds Qgf, Qkv and Qpv as rows 10 to 12,
                ' the deepest layout this form offers.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                labTfzAddQgs.Top = Label5.Top + 22 * 7
                txtTfzAddQgs.Top = txtTfzAddQpo.Top + 22 * 7
                labTfzAddQgs.Visible = True
                txtTfzAddQgs.Visible = True
                labTfzAddQkf.Top = Label5.Top + 22 * 8
                txtTfzAddQkf.Top = txtTfzAddQpo.Top + 22 * 8
                labTfzAddQkf.Visible = True
                txtTfzAddQkf.Visible = True
                labTfzAddQpf.Top = Label5.Top + 22 * 9
                txtTfzAddQpf.Top = txtTfzAddQpo.Top + 22 * 9
                labTfzAddQpf.Visible = True
                txtTfzAddQpf.Visible = True
                ' The three rows added beyond mode 4 start at offset 10 from Label5 and
                ' txtTfzAddQpo.
                labTfzAddQgf.Top = Label5.Top + 22 * 10
                txtTfzAddQgf.Top = txtTfzAddQpo.Top + 22 * 10
                labTfzAddQgf.Visible = True
                txtTfzAddQgf.Visible = True
                labTfzAddQkv.Top = Label5.Top + 22 * 11
                txtTfzAddQkv.Top = txtTfzAddQpo.Top + 22 * 11
                labTfzAddQkv.Visible = True
                txtTfzAddQkv.Visible = True
                ' Qpv at offset 12 is the last Q row. With Label5.Top = 100 it sits at 364.
                labTfzAddQpv.Top = Label5.Top + 22 * 12
                txtTfzAddQpv.Top = txtTfzAddQpo.Top + 22 * 12
                labTfzAddQpv.Visible = True
                txtTfzAddQpv.Visible = True
                ' Heading follows Qpv. With the example values, Label18 is at 386, Label21 at 408
                ' and Label19 at 430.
                Label18.Top = labTfzAddQpv.Top + 22
                Label21.Top = labTfzAddQpv.Top + 22 * 2
                Label19.Top = labTfzAddQpv.Top + 22 * 3
                ' Z base boxes follow the Qpv box. Their new Top must be set before the Z extras
                ' use txtTfzAddZpo.Top.
                txtTfzAddZd.Top = txtTfzAddQpv.Top + 22
                txtTfzAddZko.Top = txtTfzAddQpv.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQpv.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                labTfzAddZgs.Top = Label19.Top + 22 * 7
                txtTfzAddZgs.Top = txtTfzAddZpo.Top + 22 * 7
                labTfzAddZgs.Visible = True
                txtTfzAddZgs.Visible = True
                labTfzAddZkf.Top = Label19.Top + 22 * 8
                txtTfzAddZkf.Top = txtTfzAddZpo.Top + 22 * 8
                labTfzAddZkf.Visible = True
                txtTfzAddZkf.Visible = True
                labTfzAddZpf.Top = Label19.Top + 22 * 9
                txtTfzAddZpf.Top = txtTfzAddZpo.Top + 22 * 9
                labTfzAddZpf.Visible = True
                txtTfzAddZpf.Visible = True
                ' Z rows 10 to 12 mirror Qgf, Qkv and Qpv.
                labTfzAddZgf.Top = Label19.Top + 22 * 10
                txtTfzAddZgf.Top = txtTfzAddZpo.Top + 22 * 10
                labTfzAddZgf.Visible = True
                txtTfzAddZgf.Visible = True
                labTfzAddZkv.Top = Label19.Top + 22 * 11
                txtTfzAddZkv.Top = txtTfzAddZpo.Top + 22 * 11
                labTfzAddZkv.Visible = True
                txtTfzAddZkv.Visible = True
                labTfzAddZpv.Top = Label19.Top + 22 * 12
                txtTfzAddZpv.Top = txtTfzAddZpo.Top + 22 * 12
                labTfzAddZpv.Visible = True
                txtTfzAddZpv.Visible = True
                ' Twelve added Z rows plus one gives 22 * 13. With Label19 at 430 the OK button
                ' lands at 716.
                butTfzAddOk.Top = Label19.Top + 22 * 13
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 13 + 3
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
                txtTfzAddQd.Text = ar(15)
                ' Mode 5 reads ar(15) through ar(29), fifteen values. A record with fewer than
                ' thirty fields raises an exception here.
                txtTfzAddQko.Text = ar(16)
                txtTfzAddQpo.Text = ar(17)
                txtTfzAddQgo.Text = ar(18)
                txtTfzAddQkt.Text = ar(19)
                txtTfzAddqpt.Text = ar(20)
                txtTfzAddQgt.Text = ar(21)
                txtTfzAddQks.Text = ar(22)
                txtTfzAddQps.Text = ar(23)
                txtTfzAddQgs.Text = ar(24)
                txtTfzAddQkf.Text = ar(25)
                txtTfzAddQpf.Text = ar(26)
                txtTfzAddQgf.Text = ar(27)
                txtTfzAddQkv.Text = ar(28)
                txtTfzAddQpv.Text = ar(29)
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
                txtTfzAddZd.Text = ""
                ' All fifteen visible Z boxes are cleared before focus moves to Zd.
                txtTfzAddZko.Text = ""
                txtTfzAddZpo.Text = ""
                txtTfzAddZgo.Text = ""
                txtTfzAddZkt.Text = ""
                txtTfzAddZpt.Text = ""
                txtTfzAddZgt.Text = ""
                txtTfzAddZks.Text = ""
                txtTfzAddZps.Text = ""
                txtTfzAddZgs.Text = ""
                txtTfzAddZkf.Text = ""
                txtTfzAddZpf.Text = ""
                txtTfzAddZgf.Text = ""
                txtTfzAddZkv.Text = ""
                txtTfzAddZpv.Text = ""
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
                txtTfzAddZd.Focus()
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
            Else
                '左幅土方挖填表
                txtTfzAddQd.Text = ar(3)
                ' For any Calc.tftj other than 2 to 5, the designer layout is kept and only the
                ' three base Q boxes are filled. They take ar(3) to ar(5), so the record needs at
                ' least six fields.
                txtTfzAddQko.Text = ar(4)
                txtTfzAddQpo.Text = ar(5)
                ' The base Z boxes are emptied so the new row is typed in from scratch.
                txtTfzAddZd.Text = ""
                txtTfzAddZko.Text = ""
                txtTfzAddZpo.Text = ""
                '左幅土方挖填表
                txtTfzAddZd.Focus()
            End If
        Else
            ' Empty-file branch: the same mode-dependent layout is applied, but nothing is copied
            ' or cleared and focus is not moved. A Calc.tftj outside 2 to 5 leaves the designer
            ' layout untouched, because this chain has no final Else.
            If Calc.tftj = 2 Then
                '左幅土方挖填表带护肩，护彯底宽
                labTfzAddQgo.Top = Label5.Top + 22
                ' Placement matches the mode 2 case above: rows step 22 pixels from Label5 and
                ' txtTfzAddQpo.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                ' The heading again follows Qpt, giving Label19 at Label5.Top + 132.
                Label18.Top = labTfzAddQpt.Top + 22
                Label21.Top = labTfzAddQpt.Top + 22 * 2
                Label19.Top = labTfzAddQpt.Top + 22 * 3
                ' Z base boxes move ahead of the Z extras that depend on txtTfzAddZpo.Top.
                txtTfzAddZd.Top = txtTfzAddqpt.Top + 22
                txtTfzAddZko.Top = txtTfzAddqpt.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddqpt.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                ' OK and Cancel are placed at Label19 + 88, and at txtTfzAddZpo + 91 for Cancel,
                ' exactly as with data present.
                butTfzAddOk.Top = Label19.Top + 22 * 4
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 4 + 3
            ElseIf Calc.tftj = 3 Then
                '左幅土方挖填表带护肩，护彯底宽，土路肩
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 3 layout without pre-fill: six added Q rows, with Qps as the last.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                ' Heading follows Qps, so Label19 ends at Label5.Top + 198.
                Label18.Top = labTfzAddQps.Top + 22
                Label21.Top = labTfzAddQps.Top + 22 * 2
                Label19.Top = labTfzAddQps.Top + 22 * 3
                ' Base Z boxes are positioned first so the following Z extras stack under the new
                ' txtTfzAddZpo.
                txtTfzAddZd.Top = txtTfzAddQps.Top + 22
                txtTfzAddZko.Top = txtTfzAddQps.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQps.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                ' Buttons go below six Z extras, at 22 * 7 from Label19 and txtTfzAddZpo.
                butTfzAddOk.Top = Label19.Top + 22 * 7
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 7 + 3
            ElseIf Calc.tftj = 4 Then
                '左幅土方挖填表带护肩，护彯底宽，土路肩，硬路
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 4 layout without pre-fill: nine added Q rows ending at Qpf.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                labTfzAddQgs.Top = Label5.Top + 22 * 7
                txtTfzAddQgs.Top = txtTfzAddQpo.Top + 22 * 7
                labTfzAddQgs.Visible = True
                txtTfzAddQgs.Visible = True
                labTfzAddQkf.Top = Label5.Top + 22 * 8
                txtTfzAddQkf.Top = txtTfzAddQpo.Top + 22 * 8
                labTfzAddQkf.Visible = True
                txtTfzAddQkf.Visible = True
                labTfzAddQpf.Top = Label5.Top + 22 * 9
                txtTfzAddQpf.Top = txtTfzAddQpo.Top + 22 * 9
                labTfzAddQpf.Visible = True
                txtTfzAddQpf.Visible = True
                ' Heading follows Qpf; Label19 ends at Label5.Top + 264.
                Label18.Top = labTfzAddQpf.Top + 22
                Label21.Top = labTfzAddQpf.Top + 22 * 2
                Label19.Top = labTfzAddQpf.Top + 22 * 3
                ' Z base boxes move before the Z extras that read txtTfzAddZpo.Top.
                txtTfzAddZd.Top = txtTfzAddQpf.Top + 22
                txtTfzAddZko.Top = txtTfzAddQpf.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQpf.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                labTfzAddZgs.Top = Label19.Top + 22 * 7
                txtTfzAddZgs.Top = txtTfzAddZpo.Top + 22 * 7
                labTfzAddZgs.Visible = True
                txtTfzAddZgs.Visible = True
                labTfzAddZkf.Top = Label19.Top + 22 * 8
                txtTfzAddZkf.Top = txtTfzAddZpo.Top + 22 * 8
                labTfzAddZkf.Visible = True
                txtTfzAddZkf.Visible = True
                labTfzAddZpf.Top = Label19.Top + 22 * 9
                txtTfzAddZpf.Top = txtTfzAddZpo.Top + 22 * 9
                labTfzAddZpf.Visible = True
                txtTfzAddZpf.Visible = True
                ' Buttons sit below nine Z extras, at 22 * 10 from their origins.
                butTfzAddOk.Top = Label19.Top + 22 * 10
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 10 + 3
            ElseIf Calc.tftj = 5 Then
                '左幅土方挖填表带护肩，护彯底宽，加宽，土路肩，硬路，路面
                labTfzAddQgo.Top = Label5.Top + 22
                ' Mode 5 layout without pre-fill: twelve added Q rows ending at Qpv.
                txtTfzAddQgo.Top = txtTfzAddQpo.Top + 22
                labTfzAddQgo.Visible = True
                txtTfzAddQgo.Visible = True
                labTfzAddQkt.Top = Label5.Top + 22 * 2
                txtTfzAddQkt.Top = txtTfzAddQpo.Top + 22 * 2
                labTfzAddQkt.Visible = True
                txtTfzAddQkt.Visible = True
                labTfzAddQpt.Top = Label5.Top + 22 * 3
                txtTfzAddqpt.Top = txtTfzAddQpo.Top + 22 * 3
                labTfzAddQpt.Visible = True
                txtTfzAddqpt.Visible = True
                labTfzAddQgt.Top = Label5.Top + 22 * 4
                txtTfzAddQgt.Top = txtTfzAddQpo.Top + 22 * 4
                labTfzAddQgt.Visible = True
                txtTfzAddQgt.Visible = True
                labTfzAddQks.Top = Label5.Top + 22 * 5
                txtTfzAddQks.Top = txtTfzAddQpo.Top + 22 * 5
                labTfzAddQks.Visible = True
                txtTfzAddQks.Visible = True
                labTfzAddQps.Top = Label5.Top + 22 * 6
                txtTfzAddQps.Top = txtTfzAddQpo.Top + 22 * 6
                labTfzAddQps.Visible = True
                txtTfzAddQps.Visible = True
                labTfzAddQgs.Top = Label5.Top + 22 * 7
                txtTfzAddQgs.Top = txtTfzAddQpo.Top + 22 * 7
                labTfzAddQgs.Visible = True
                txtTfzAddQgs.Visible = True
                labTfzAddQkf.Top = Label5.Top + 22 * 8
                txtTfzAddQkf.Top = txtTfzAddQpo.Top + 22 * 8
                labTfzAddQkf.Visible = True
                txtTfzAddQkf.Visible = True
                labTfzAddQpf.Top = Label5.Top + 22 * 9
                txtTfzAddQpf.Top = txtTfzAddQpo.Top + 22 * 9
                labTfzAddQpf.Visible = True
                txtTfzAddQpf.Visible = True
                labTfzAddQgf.Top = Label5.Top + 22 * 10
                txtTfzAddQgf.Top = txtTfzAddQpo.Top + 22 * 10
                labTfzAddQgf.Visible = True
                txtTfzAddQgf.Visible = True
                labTfzAddQkv.Top = Label5.Top + 22 * 11
                txtTfzAddQkv.Top = txtTfzAddQpo.Top + 22 * 11
                labTfzAddQkv.Visible = True
                txtTfzAddQkv.Visible = True
                labTfzAddQpv.Top = Label5.Top + 22 * 12
                txtTfzAddQpv.Top = txtTfzAddQpo.Top + 22 * 12
                labTfzAddQpv.Visible = True
                txtTfzAddQpv.Visible = True
                ' Heading follows Qpv; Label19 ends at Label5.Top + 330.
                Label18.Top = labTfzAddQpv.Top + 22
                Label21.Top = labTfzAddQpv.Top + 22 * 2
                Label19.Top = labTfzAddQpv.Top + 22 * 3
                ' Z base boxes are repositioned before the Z extras derive their Top from
                ' txtTfzAddZpo.
                txtTfzAddZd.Top = txtTfzAddQpv.Top + 22
                txtTfzAddZko.Top = txtTfzAddQpv.Top + 22 * 2
                txtTfzAddZpo.Top = txtTfzAddQpv.Top + 22 * 3
                labTfzAddZgo.Top = Label19.Top + 22
                txtTfzAddZgo.Top = txtTfzAddZpo.Top + 22
                labTfzAddZgo.Visible = True
                txtTfzAddZgo.Visible = True
                labTfzAddZkt.Top = Label19.Top + 22 * 2
                txtTfzAddZkt.Top = txtTfzAddZpo.Top + 22 * 2
                labTfzAddZkt.Visible = True
                txtTfzAddZkt.Visible = True
                labTfzAddZpt.Top = Label19.Top + 22 * 3
                txtTfzAddZpt.Top = txtTfzAddZpo.Top + 22 * 3
                labTfzAddZpt.Visible = True
                txtTfzAddZpt.Visible = True
                labTfzAddZgt.Top = Label19.Top + 22 * 4
                txtTfzAddZgt.Top = txtTfzAddZpo.Top + 22 * 4
                labTfzAddZgt.Visible = True
                txtTfzAddZgt.Visible = True
                labTfzAddZks.Top = Label19.Top + 22 * 5
                txtTfzAddZks.Top = txtTfzAddZpo.Top + 22 * 5
                labTfzAddZks.Visible = True
                txtTfzAddZks.Visible = True
                labTfzAddZps.Top = Label19.Top + 22 * 6
                txtTfzAddZps.Top = txtTfzAddZpo.Top + 22 * 6
                labTfzAddZps.Visible = True
                txtTfzAddZps.Visible = True
                labTfzAddZgs.Top = Label19.Top + 22 * 7
                txtTfzAddZgs.Top = txtTfzAddZpo.Top + 22 * 7
                labTfzAddZgs.Visible = True
                txtTfzAddZgs.Visible = True
                labTfzAddZkf.Top = Label19.Top + 22 * 8
                txtTfzAddZkf.Top = txtTfzAddZpo.Top + 22 * 8
                labTfzAddZkf.Visible = True
                txtTfzAddZkf.Visible = True
                labTfzAddZpf.Top = Label19.Top + 22 * 9
                txtTfzAddZpf.Top = txtTfzAddZpo.Top + 22 * 9
                labTfzAddZpf.Visible = True
                txtTfzAddZpf.Visible = True
                labTfzAddZgf.Top = Label19.Top + 22 * 10
                txtTfzAddZgf.Top = txtTfzAddZpo.Top + 22 * 10
                labTfzAddZgf.Visible = True
                txtTfzAddZgf.Visible = True
                labTfzAddZkv.Top = Label19.Top + 22 * 11
                txtTfzAddZkv.Top = txtTfzAddZpo.Top + 22 * 11
                labTfzAddZkv.Visible = True
                txtTfzAddZkv.Visible = True
                labTfzAddZpv.Top = Label19.Top + 22 * 12
                txtTfzAddZpv.Top = txtTfzAddZpo.Top + 22 * 12
                labTfzAddZpv.Visible = True
                txtTfzAddZpv.Visible = True
                ' Buttons sit below twelve Z extras, at 22 * 13 from their origins, the lowest
                ' placement of any mode.
                butTfzAddOk.Top = Label19.Top + 22 * 13
                butTfzAddCancel.Top = txtTfzAddZpo.Top + 22 * 13 + 3
            End If
        End If
        ' Both branches end by setting the cursor back to the default arrow. This line is not
        ' reached when an exception leaves Load earlier.
        Cursor.Current = Cursors.Default
    End Sub
End Class
