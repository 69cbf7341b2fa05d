' Prepares an entry dialog on load by reading a parameter text file from the folder named by
' openFileName under AppPath, taking its last data line, and laying out a number of label and
' textbox rows set by tftj. The rows form two stacked blocks, 22 pixels apart. The Q block is
' anchored at Label5 and txtTfyAddQpo. The Z block is anchored at Label19 and txtTfyAddZpo, with
' the OK and Cancel buttons below it. When the file has text, the Q boxes are filled from
' comma-separated fields of that line and the Z boxes are cleared; when it is empty, only the
' layout runs.
Partial Public Class frmtfyAdd
    Inherits System.Windows.Forms.Form

    '========================================================================================
    Private Sub frmtfyAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The stream uses FileMode.Open, so the file and its folder must already exist. If either
        ' is missing, an exception leaves Load before any row is moved or filled, and the form
        ' keeps the positions it had before Load.
        Dim MyFileSr As IO.FileStream
        ' The path is built by plain string joining. AppPath must therefore already end with a
        ' path separator, and openFileName must be a single folder name sitting directly under the
        ' parameter directory.
        MyFileSr = New IO.FileStream(AppPath & "参数文件\" & openFileName & "\右幅填方参数.txt", IO.FileMode.Open)
        Dim MysrUm As IO.StreamReader
        ' Text is decoded with Encoding.Default, so the file must be saved in whatever encoding
        ' that resolves to on the running machine, or non-ASCII content in the fields will come
        ' through garbled.
        MysrUm = New IO.StreamReader(MyFileSr, System.Text.Encoding.Default)
        Dim MysrJb As String
        ' The whole file is read in one call because only one line is used: the last data line.
        ' Lines before it are split out below but never read.
        MysrJb = MysrUm.ReadToEnd.ToString
        ' The reader is closed first and the stream second. This releases the file handle before
        ' any control work starts, so the file is not held open while the dialog is shown.
        MysrUm.Close()
        MyFileSr.Close()

        ' Lines are split on CR+LF only; a file written with bare LF endings becomes one element.
        ' For example, "a,b" CRLF "c,d" CRLF gives {"a,b", "c,d", ""}. The final empty element
        ' comes from the trailing line break.
        Dim MyArr As String() = Split(MysrJb, vbCrLf)
        ' The test is on the raw text, not on MyArr. Only a file with zero characters takes the
        ' layout-only branch further down; a file holding just a line break counts as non-empty
        ' and goes through the field-filling branches.
        If MysrJb <> "" Then
            ' Length - 2 skips the empty element left by a trailing CR+LF, so X is the last real
            ' line. From the example above, Length is 3 and index 1 gives "c,d". The text must
            ' contain at least one CR+LF or the index is -1. Without a trailing line break, this
            ' picks the line before the last.
            Dim X As String() = Split(MyArr(MyArr.Length - 2), ",")
            ' Each block always shows three fixed rows (d, ko, po) and gains three more rows for
            ' each step of tftj above 1. That makes 3 × tftj rows per block: 6, 9, 12 or 15 for
            ' tftj 2 to 5. Any other value goes to the final Else, which moves nothing. This
            ' method only ever sets Visible to True and never hides a row.
            If tftj = 2 Then
                ' Every added row sits one 22-pixel pitch below the previous one. Labels are
                ' offset from Label5 and textboxes from txtTfyAddQpo, so each column keeps its own
                ' baseline even if the two anchors differ in Top.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                ' The three Z-block labels move to 22, 44 and 66 pixels below the last Q label
                ' shown for this level. This must come after the Q rows are placed, because it
                ' reads labTfyAddQpt.Top as just set above.
                Label18.Top = labTfyAddQpt.Top + 22
                Label21.Top = labTfyAddQpt.Top + 44
                Label19.Top = labTfyAddQpt.Top + 66

                ' The three fixed Z textboxes follow the last Q textbox at the same offsets. This
                ' lines them up with Label18, Label21 and Label19 in the label column.
                txtTfyAddZd.Top = txtTfyAddqpt.Top + 22
                txtTfyAddZko.Top = txtTfyAddqpt.Top + 44
                txtTfyAddZpo.Top = txtTfyAddqpt.Top + 66

                ' The extra Z rows are chained from Label19 and txtTfyAddZpo, which were only just
                ' moved. Placing these lines before the two steps above would use the old
                ' positions and overlap the Q block.
                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                ' The buttons go one pitch below the last Z row. Here 88 = 4 × 22, because three Z
                ' rows were added after Label19. Cancel follows the textbox column plus 3 pixels,
                ' while OK follows the label column.
                butTfyAddOk.Top = Label19.Top + 88
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 88 + 3

                ' For this level the Q boxes take six fields starting at index 6, which is 3 ×
                ' tftj. A line with fields f0 to f11 puts f6 in Qd and f11 in Qpt. The line needs
                ' at least 12 comma-separated fields, or indexing raises an exception.
                txtTfyAddQd.Text = X(6)
                txtTfyAddQko.Text = X(7)
                txtTfyAddQpo.Text = X(8)
                txtTfyAddQgo.Text = X(9)
                txtTfyAddQkt.Text = X(10)
                txtTfyAddqpt.Text = X(11)

                ' The Z boxes start blank so a new entry is typed in. Only the Q side carries
                ' values over from the last saved line.
                txtTfyAddZd.Text = ""
                txtTfyAddZko.Text = ""
                txtTfyAddZpo.Text = ""
                txtTfyAddZgo.Text = ""
                txtTfyAddZkt.Text = ""
                txtTfyAddZpt.Text = ""

                ' Input starts at the first Z box, since the Q side is already filled.
                txtTfyAddZd.Focus()
            ElseIf tftj = 3 Then
                ' Same scheme with six extra rows per block, at offsets 22 to 132, so the Q block
                ' ends at the Qps row.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                ' The Z labels now hang from labTfyAddQps, the last Q row at this level. Each
                ' branch anchors to its own last row, so adding a row means changing this anchor
                ' as well.
                Label18.Top = labTfyAddQps.Top + 22
                Label21.Top = labTfyAddQps.Top + 44
                Label19.Top = labTfyAddQps.Top + 66

                ' The three fixed Z textboxes follow txtTfyAddQps, keeping them level with the
                ' three labels just placed.
                txtTfyAddZd.Top = txtTfyAddQps.Top + 22
                txtTfyAddZko.Top = txtTfyAddQps.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQps.Top + 66

                ' The Z extras again chain from the freshly set Label19 and txtTfyAddZpo, so their
                ' order relative to the lines above must be kept.
                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True

                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                ' 154 = 7 × 22, one pitch below the sixth extra Z row.
                butTfyAddOk.Top = Label19.Top + 154
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 154 + 3

                ' Nine fields start at 3 × 3 = 9 and run through index 17. The line must have at
                ' least 18 fields.
                txtTfyAddQd.Text = X(9)
                txtTfyAddQko.Text = X(10)
                txtTfyAddQpo.Text = X(11)
                txtTfyAddQgo.Text = X(12)
                txtTfyAddQkt.Text = X(13)
                txtTfyAddqpt.Text = X(14)
                txtTfyAddQgt.Text = X(15)
                txtTfyAddQks.Text = X(16)
                txtTfyAddQps.Text = X(17)

                ' All nine Z boxes are cleared, matching the nine rows shown for this level.
                txtTfyAddZd.Text = ""
                txtTfyAddZko.Text = ""
                txtTfyAddZpo.Text = ""
                txtTfyAddZgo.Text = ""
                txtTfyAddZkt.Text = ""
                txtTfyAddZpt.Text = ""
                txtTfyAddZgt.Text = ""
                txtTfyAddZks.Text = ""
                txtTfyAddZps.Text = ""
                txtTfyAddZd.Focus()
            ElseIf tftj = 4 Then
                ' Nine extra rows per block, at offsets up to 198, ending the Q block at the Qpf
                ' row.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                labTfyAddQgs.Top = Label5.Top + 154
                txtTfyAddQgs.Top = txtTfyAddQpo.Top + 154
                labTfyAddQgs.Visible = True
                txtTfyAddQgs.Visible = True

                labTfyAddQkf.Top = Label5.Top + 176
                txtTfyAddQkf.Top = txtTfyAddQpo.Top + 176
                labTfyAddQkf.Visible = True
                txtTfyAddQkf.Visible = True

                labTfyAddQpf.Top = Label5.Top + 198
                txtTfyAddQpf.Top = txtTfyAddQpo.Top + 198
                labTfyAddQpf.Visible = True
                txtTfyAddQpf.Visible = True

                ' Anchored on labTfyAddQpf, the last Q row shown for this level.
                Label18.Top = labTfyAddQpf.Top + 22
                Label21.Top = labTfyAddQpf.Top + 44
                Label19.Top = labTfyAddQpf.Top + 66

                ' The fixed Z textboxes hang from txtTfyAddQpf, so they line up with the Z labels
                ' placed just above.
                txtTfyAddZd.Top = txtTfyAddQpf.Top + 22
                txtTfyAddZko.Top = txtTfyAddQpf.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQpf.Top + 66

                ' The Z extras use Label19 and txtTfyAddZpo as set just above; these lines must
                ' stay after those steps.
                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True

                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                labTfyAddZgs.Top = Label19.Top + 154
                txtTfyAddZgs.Top = txtTfyAddZpo.Top + 154
                labTfyAddZgs.Visible = True
                txtTfyAddZgs.Visible = True

                labTfyAddZkf.Top = Label19.Top + 176
                txtTfyAddZkf.Top = txtTfyAddZpo.Top + 176
                labTfyAddZkf.Visible = True
                txtTfyAddZkf.Visible = True

                labTfyAddZpf.Top = Label19.Top + 198
                txtTfyAddZpf.Top = txtTfyAddZpo.Top + 198
                labTfyAddZpf.Visible = True
                txtTfyAddZpf.Visible = True

                ' 220 = 10 × 22, one pitch below the ninth extra Z row.
                butTfyAddOk.Top = Label19.Top + 220
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 220 + 3

                ' Twelve fields run from index 12 through 23. The line must hold at least 24
                ' fields.
                txtTfyAddQd.Text = X(12)
                txtTfyAddQko.Text = X(13)
                txtTfyAddQpo.Text = X(14)
                txtTfyAddQgo.Text = X(15)
                txtTfyAddQkt.Text = X(16)
                txtTfyAddqpt.Text = X(17)
                txtTfyAddQgt.Text = X(18)
                txtTfyAddQks.Text = X(19)
                txtTfyAddQps.Text = X(20)
                txtTfyAddQgs.Text = X(21)
                txtTfyAddQkf.Text = X(22)
                txtTfyAddQpf.Text = X(23)

                ' All twelve Z boxes are emptied for the new entry.
                txtTfyAddZd.Text = ""
                txtTfyAddZko.Text = ""
                txtTfyAddZpo.Text = ""
                txtTfyAddZgo.Text = ""
                txtTfyAddZkt.Text = ""
                txtTfyAddZpt.Text = ""
                txtTfyAddZgt.Text = ""
                txtTfyAddZks.Text = ""
                txtTfyAddZps.Text = ""
                txtTfyAddZgs.Text = ""
                txtTfyAddZkf.Text = ""
                txtTfyAddZpf.Text = ""


                txtTfyAddZd.Focus()
            ElseIf tftj = 5 Then
                ' The largest layout, with twelve extra rows per block at offsets up to 264.
                ' Example: if Label5.Top is 100, labTfyAddQpv lands at 364 and Label19 at 430.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                labTfyAddQgs.Top = Label5.Top + 154
                txtTfyAddQgs.Top = txtTfyAddQpo.Top + 154
                labTfyAddQgs.Visible = True
                txtTfyAddQgs.Visible = True

                labTfyAddQkf.Top = Label5.Top + 176
                txtTfyAddQkf.Top = txtTfyAddQpo.Top + 176
                labTfyAddQkf.Visible = True
                txtTfyAddQkf.Visible = True

                labTfyAddQpf.Top = Label5.Top + 198
                txtTfyAddQpf.Top = txtTfyAddQpo.Top + 198
                labTfyAddQpf.Visible = True
                txtTfyAddQpf.Visible = True

                labTfyAddQgf.Top = Label5.Top + 220
                txtTfyAddQgf.Top = txtTfyAddQpo.Top + 220
                labTfyAddQgf.Visible = True
                txtTfyAddQgf.Visible = True

                labTfyAddQkv.Top = Label5.Top + 242
                txtTfyAddQkv.Top = txtTfyAddQpo.Top + 242
                labTfyAddQkv.Visible = True
                txtTfyAddQkv.Visible = True

                labTfyAddQpv.Top = Label5.Top + 264
                txtTfyAddQpv.Top = txtTfyAddQpo.Top + 264
                labTfyAddQpv.Visible = True
                txtTfyAddQpv.Visible = True

                ' Anchored on labTfyAddQpv, the last of the fifteen Q rows.
                Label18.Top = labTfyAddQpv.Top + 22
                Label21.Top = labTfyAddQpv.Top + 44
                Label19.Top = labTfyAddQpv.Top + 66

                ' The fixed Z textboxes follow txtTfyAddQpv at the same offsets as the labels.
                txtTfyAddZd.Top = txtTfyAddQpv.Top + 22
                txtTfyAddZko.Top = txtTfyAddQpv.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQpv.Top + 66

                ' The Z extras chain from Label19 and txtTfyAddZpo, set just above.
                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True

                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                labTfyAddZgs.Top = Label19.Top + 154
                txtTfyAddZgs.Top = txtTfyAddZpo.Top + 154
                labTfyAddZgs.Visible = True
                txtTfyAddZgs.Visible = True

                labTfyAddZkf.Top = Label19.Top + 176
                txtTfyAddZkf.Top = txtTfyAddZpo.Top + 176
                labTfyAddZkf.Visible = True
                txtTfyAddZkf.Visible = True

                labTfyAddZpf.Top = Label19.Top + 198
                txtTfyAddZpf.Top = txtTfyAddZpo.Top + 198
                labTfyAddZpf.Visible = True
                txtTfyAddZpf.Visible = True

                labTfyAddZgf.Top = Label19.Top + 220
                txtTfyAddZgf.Top = txtTfyAddZpo.Top + 220
                labTfyAddZgf.Visible = True
                txtTfyAddZgf.Visible = True

                labTfyAddZkv.Top = Label19.Top + 242
                txtTfyAddZkv.Top = txtTfyAddZpo.Top + 242
                labTfyAddZkv.Visible = True
                txtTfyAddZkv.Visible = True

                labTfyAddZpv.Top = Label19.Top + 264
                txtTfyAddZpv.Top = txtTfyAddZpo.Top + 264
                labTfyAddZpv.Visible = True
                txtTfyAddZpv.Visible = True

                ' 286 = 13 × 22. Continuing the example with Label5.Top at 100: labTfyAddZpv is at
                ' 694 and OK at 716.
                butTfyAddOk.Top = Label19.Top + 286
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 286 + 3


                ' Fifteen fields run from index 15 through 29, so the line must hold at least 30
                ' fields.
                txtTfyAddQd.Text = X(15)
                txtTfyAddQko.Text = X(16)
                txtTfyAddQpo.Text = X(17)
                txtTfyAddQgo.Text = X(18)
                txtTfyAddQkt.Text = X(19)
                txtTfyAddqpt.Text = X(20)
                txtTfyAddQgt.Text = X(21)
                txtTfyAddQks.Text = X(22)
                txtTfyAddQps.Text = X(23)
                txtTfyAddQgs.Text = X(24)
                txtTfyAddQkf.Text = X(25)
                txtTfyAddQpf.Text = X(26)
                txtTfyAddQgf.Text = X(27)
                txtTfyAddQkv.Text = X(28)
                txtTfyAddQpv.Text = X(29)

                ' All fifteen Z boxes are cleared.
                txtTfyAddZd.Text = ""
                txtTfyAddZko.Text = ""
                txtTfyAddZpo.Text = ""
                txtTfyAddZgo.Text = ""
                txtTfyAddZkt.Text = ""
                txtTfyAddZpt.Text = ""
                txtTfyAddZgt.Text = ""
                txtTfyAddZks.Text = ""
                txtTfyAddZps.Text = ""
                txtTfyAddZgs.Text = ""
                txtTfyAddZkf.Text = ""
                txtTfyAddZpf.Text = ""
                txtTfyAddZgf.Text = ""
                txtTfyAddZkv.Text = ""
                txtTfyAddZpv.Text = ""

                txtTfyAddZd.Focus()
            Else
                ' For any other tftj no control is moved. Only the three fixed Q boxes are filled,
                ' from fields 3 to 5, so the line needs at least six fields.
                txtTfyAddQd.Text = X(3)
                txtTfyAddQko.Text = X(4)
                txtTfyAddQpo.Text = X(5)

                ' The three fixed Z boxes are cleared and take focus, as in the other branches.
                txtTfyAddZd.Text = ""
                txtTfyAddZko.Text = ""
                txtTfyAddZpo.Text = ""
                txtTfyAddZd.Focus()
            End If

        Else
            ' The file is empty, so there is no line to read. Each level gets the same layout as
            ' above, but no text box is filled and no focus is set.
            If tftj = 2 Then
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                ' Z labels follow the last Q label, as in the filled branch for this level.
                Label18.Top = labTfyAddQpt.Top + 22
                Label21.Top = labTfyAddQpt.Top + 44
                Label19.Top = labTfyAddQpt.Top + 66

                txtTfyAddZd.Top = txtTfyAddqpt.Top + 22
                txtTfyAddZko.Top = txtTfyAddqpt.Top + 44
                txtTfyAddZpo.Top = txtTfyAddqpt.Top + 66
                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                ' The buttons go at 88 = 4 × 22, the same as when data was present.
                butTfyAddOk.Top = Label19.Top + 88
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 88 + 3
            ElseIf tftj = 3 Then
                ' Six extra rows per block, with the same offsets as the filled branch for this
                ' level.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                ' Anchored on labTfyAddQps; this must run after the Q rows above are placed.
                Label18.Top = labTfyAddQps.Top + 22
                Label21.Top = labTfyAddQps.Top + 44
                Label19.Top = labTfyAddQps.Top + 66

                txtTfyAddZd.Top = txtTfyAddQps.Top + 22
                txtTfyAddZko.Top = txtTfyAddQps.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQps.Top + 66

                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True


                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                ' 154 = 7 × 22 below Label19 for OK, plus 3 more for Cancel.
                butTfyAddOk.Top = Label19.Top + 154
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 154 + 3
            ElseIf tftj = 4 Then
                ' Nine extra rows per block, matching the filled branch for this level.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                labTfyAddQgs.Top = Label5.Top + 154
                txtTfyAddQgs.Top = txtTfyAddQpo.Top + 154
                labTfyAddQgs.Visible = True
                txtTfyAddQgs.Visible = True


                labTfyAddQkf.Top = Label5.Top + 176
                txtTfyAddQkf.Top = txtTfyAddQpo.Top + 176
                labTfyAddQkf.Visible = True
                txtTfyAddQkf.Visible = True

                labTfyAddQpf.Top = Label5.Top + 198
                txtTfyAddQpf.Top = txtTfyAddQpo.Top + 198
                labTfyAddQpf.Visible = True
                txtTfyAddQpf.Visible = True

                ' Anchored on labTfyAddQpf, the last Q row at this level.
                Label18.Top = labTfyAddQpf.Top + 22
                Label21.Top = labTfyAddQpf.Top + 44
                Label19.Top = labTfyAddQpf.Top + 66

                txtTfyAddZd.Top = txtTfyAddQpf.Top + 22
                txtTfyAddZko.Top = txtTfyAddQpf.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQpf.Top + 66

                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True

                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                labTfyAddZgs.Top = Label19.Top + 154
                txtTfyAddZgs.Top = txtTfyAddZpo.Top + 154
                labTfyAddZgs.Visible = True
                txtTfyAddZgs.Visible = True

                labTfyAddZkf.Top = Label19.Top + 176
                txtTfyAddZkf.Top = txtTfyAddZpo.Top + 176
                labTfyAddZkf.Visible = True
                txtTfyAddZkf.Visible = True

                labTfyAddZpf.Top = Label19.Top + 198
                txtTfyAddZpf.Top = txtTfyAddZpo.Top + 198
                labTfyAddZpf.Visible = True
                txtTfyAddZpf.Visible = True

                ' 220 = 10 × 22 below the Z anchors.
                butTfyAddOk.Top = Label19.Top + 220
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 220 + 3
            ElseIf tftj = 5 Then
                ' Twelve extra rows per block, ending at the Qpv and Zpv rows.
                labTfyAddQgo.Top = Label5.Top + 22
                txtTfyAddQgo.Top = txtTfyAddQpo.Top + 22
                labTfyAddQgo.Visible = True
                txtTfyAddQgo.Visible = True

                labTfyAddQkt.Top = Label5.Top + 44
                txtTfyAddQkt.Top = txtTfyAddQpo.Top + 44
                labTfyAddQkt.Visible = True
                txtTfyAddQkt.Visible = True

                labTfyAddQpt.Top = Label5.Top + 66
                txtTfyAddqpt.Top = txtTfyAddQpo.Top + 66
                labTfyAddQpt.Visible = True
                txtTfyAddqpt.Visible = True

                labTfyAddQgt.Top = Label5.Top + 88
                txtTfyAddQgt.Top = txtTfyAddQpo.Top + 88
                labTfyAddQgt.Visible = True
                txtTfyAddQgt.Visible = True

                labTfyAddQks.Top = Label5.Top + 110
                txtTfyAddQks.Top = txtTfyAddQpo.Top + 110
                labTfyAddQks.Visible = True
                txtTfyAddQks.Visible = True

                labTfyAddQps.Top = Label5.Top + 132
                txtTfyAddQps.Top = txtTfyAddQpo.Top + 132
                labTfyAddQps.Visible = True
                txtTfyAddQps.Visible = True

                labTfyAddQgs.Top = Label5.Top + 154
                txtTfyAddQgs.Top = txtTfyAddQpo.Top + 154
                labTfyAddQgs.Visible = True
                txtTfyAddQgs.Visible = True


                labTfyAddQkf.Top = Label5.Top + 176
                txtTfyAddQkf.Top = txtTfyAddQpo.Top + 176
                labTfyAddQkf.Visible = True
                txtTfyAddQkf.Visible = True

                labTfyAddQpf.Top = Label5.Top + 198
                txtTfyAddQpf.Top = txtTfyAddQpo.Top + 198
                labTfyAddQpf.Visible = True
                txtTfyAddQpf.Visible = True

                labTfyAddQgf.Top = Label5.Top + 220
                txtTfyAddQgf.Top = txtTfyAddQpo.Top + 220
                labTfyAddQgf.Visible = True
                txtTfyAddQgf.Visible = True


                labTfyAddQkv.Top = Label5.Top + 242
                txtTfyAddQkv.Top = txtTfyAddQpo.Top + 242
                labTfyAddQkv.Visible = True
                txtTfyAddQkv.Visible = True

                labTfyAddQpv.Top = Label5.Top + 264
                txtTfyAddQpv.Top = txtTfyAddQpo.Top + 264
                labTfyAddQpv.Visible = True
                txtTfyAddQpv.Visible = True

                ' Anchored on labTfyAddQpv; the Z block below depends on this value.
                Label18.Top = labTfyAddQpv.Top + 22
                Label21.Top = labTfyAddQpv.Top + 44
                Label19.Top = labTfyAddQpv.Top + 66

                txtTfyAddZd.Top = txtTfyAddQpv.Top + 22
                txtTfyAddZko.Top = txtTfyAddQpv.Top + 44
                txtTfyAddZpo.Top = txtTfyAddQpv.Top + 66

                labTfyAddZgo.Top = Label19.Top + 22
                txtTfyAddZgo.Top = txtTfyAddZpo.Top + 22
                labTfyAddZgo.Visible = True
                txtTfyAddZgo.Visible = True

                labTfyAddZkt.Top = Label19.Top + 44
                txtTfyAddZkt.Top = txtTfyAddZpo.Top + 44
                labTfyAddZkt.Visible = True
                txtTfyAddZkt.Visible = True

                labTfyAddZpt.Top = Label19.Top + 66
                txtTfyAddZpt.Top = txtTfyAddZpo.Top + 66
                labTfyAddZpt.Visible = True
                txtTfyAddZpt.Visible = True

                labTfyAddZgt.Top = Label19.Top + 88
                txtTfyAddZgt.Top = txtTfyAddZpo.Top + 88
                labTfyAddZgt.Visible = True
                txtTfyAddZgt.Visible = True

                labTfyAddZks.Top = Label19.Top + 110
                txtTfyAddZks.Top = txtTfyAddZpo.Top + 110
                labTfyAddZks.Visible = True
                txtTfyAddZks.Visible = True

                labTfyAddZps.Top = Label19.Top + 132
                txtTfyAddZps.Top = txtTfyAddZpo.Top + 132
                labTfyAddZps.Visible = True
                txtTfyAddZps.Visible = True

                labTfyAddZgs.Top = Label19.Top + 154
                txtTfyAddZgs.Top = txtTfyAddZpo.Top + 154
                labTfyAddZgs.Visible = True
                txtTfyAddZgs.Visible = True

                labTfyAddZkf.Top = Label19.Top + 176
                txtTfyAddZkf.Top = txtTfyAddZpo.Top + 176
                labTfyAddZkf.Visible = True
                txtTfyAddZkf.Visible = True

                labTfyAddZpf.Top = Label19.Top + 198
                txtTfyAddZpf.Top = txtTfyAddZpo.Top + 198
                labTfyAddZpf.Visible = True
                txtTfyAddZpf.Visible = True

                labTfyAddZgf.Top = Label19.Top + 220
                txtTfyAddZgf.Top = txtTfyAddZpo.Top + 220
                labTfyAddZgf.Visible = True
                txtTfyAddZgf.Visible = True

                labTfyAddZkv.Top = Label19.Top + 242
                txtTfyAddZkv.Top = txtTfyAddZpo.Top + 242
                labTfyAddZkv.Visible = True
                txtTfyAddZkv.Visible = True

                labTfyAddZpv.Top = Label19.Top + 264
                txtTfyAddZpv.Top = txtTfyAddZpo.Top + 264
                labTfyAddZpv.Visible = True
                txtTfyAddZpv.Visible = True

                ' 286 = 13 × 22, placing the buttons under the fifteenth Z row.
                butTfyAddOk.Top = Label19.Top + 286
                butTfyAddCancel.Top = txtTfyAddZpo.Top + 286 + 3
            End If

        End If

        ' This runs on both the empty and the non-empty path, restoring the default cursor once
        ' layout is done. It is skipped if reading the file raised an exception.
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    '========================================================================================
End Class
