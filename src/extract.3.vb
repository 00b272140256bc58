' Rescales the extract form and its controls by the shared factors scrxa and scrya, sets each
' control's font to the shared size fsize, and fills three list controls with the choices 1 to
' 141. Positions and sizes are multiplied in place. The result therefore depends on the sizes
' current at the call, and a second call scales again from values already scaled. Most controls
' are scaled directly in pixels, while the form and the Option3, Option5, Option6 and optformat
' arrays go through a twips round trip from the VB6 compatibility library. The three factors are
' only read here, so they must hold their intended values before the call.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class extract
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' scrxa scales horizontal values (Left and Width) and scrya scales vertical ones (Top and
    ''' Height), so factors of 1 leave the geometry exactly as it was. Fonts are not multiplied:
    ''' each is replaced by a copy at the absolute size fsize. Repeat calls therefore keep font
    ''' sizes fixed, while positions and sizes compound.
    ''' </summary>
    Public Sub sizeIt()
        Dim indx As Integer
        ' The wait cursor covers the whole pass and is set back to the default only by the last
        ' statement of the method.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        
        ' The form size is converted from pixels to twips, scaled, then converted back to pixels.
        ' For example, at 15 twips per pixel, a Height of 400 px is 6000 twips; times scrya 1.2
        ' that is 7200 twips, which converts back to 480 px, the same as 400 * 1.2 computed
        ' directly.
        Me.Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Me.Height) * scrya)
        Me.Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Me.Width) * scrxa)

        ' label1 is indexed as a control array from 0 to 6, so the loop assumes all seven entries
        ' exist. A missing index stops the method there, before the later controls are scaled.
        For indx = 0 To 6
            ' CInt rounds the Double product half to even. A Left of 10 with scrxa 1.25 gives
            ' 12.5, which becomes 12, while a Left of 11 gives 13.75, which becomes 14. Each value
            ' can therefore sit up to half a pixel from the exact scaled figure.
            label1(indx).Left = CInt(label1(indx).Left * scrxa)
            label1(indx).Top = CInt(label1(indx).Top * scrya)
            label1(indx).Height = CInt(label1(indx).Height * scrya)
            label1(indx).Width = CInt(label1(indx).Width * scrxa)
            ' FontChangeSize returns a font of the same face and style at the given size, and CSng
            ' converts fsize to the Single that the call takes.
            label1(indx).Font = VB6.FontChangeSize(label1(indx).Font, CSng(fsize))
        Next

        ' timlab goes through the same five steps as label1 but covers indexes 0 to 3 only.
        For indx = 0 To 3
            timlab(indx).Left = CInt(timlab(indx).Left * scrxa)
            timlab(indx).Top = CInt(timlab(indx).Top * scrya)
            timlab(indx).Height = CInt(timlab(indx).Height * scrya)
            timlab(indx).Width = CInt(timlab(indx).Width * scrxa)
            timlab(indx).Font = VB6.FontChangeSize(timlab(indx).Font, CSng(fsize))
        Next

        ' datlab is scaled the same way over indexes 0 to 5.
        For indx = 0 To 5
            datlab(indx).Left = CInt(datlab(indx).Left * scrxa)
            datlab(indx).Top = CInt(datlab(indx).Top * scrya)
            datlab(indx).Height = CInt(datlab(indx).Height * scrya)
            datlab(indx).Width = CInt(datlab(indx).Width * scrxa)
            datlab(indx).Font = VB6.FontChangeSize(datlab(indx).Font, CSng(fsize))
        Next

        ' Option1, indexed 0 to 2, uses the direct pixel arithmetic, unlike the three option
        ' arrays that follow.
        For indx = 0 To 2
            Option1(indx).Left = CInt(Option1(indx).Left * scrxa)
            Option1(indx).Top = CInt(Option1(indx).Top * scrya)
            Option1(indx).Height = CInt(Option1(indx).Height * scrya)
            Option1(indx).Width = CInt(Option1(indx).Width * scrxa)
            Option1(indx).Font = VB6.FontChangeSize(Option1(indx).Font, CSng(fsize))
        Next

        ' Option3, Option5, Option6 and optformat, each indexed 0 to 1, are scaled through twips
        ' like the form. Because the scaled twips are converted back to pixels and then implicitly
        ' to Integer, the outcome matches direct scaling except where the two roundings differ.
        For indx = 0 To 1
            ' For example, at 15 twips per pixel, a Left of 20 px is 300 twips; times scrxa 1.5
            ' that is 450 twips, which converts back to 30 px.
            Option3(indx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option3(indx).Left) * scrxa)
            Option3(indx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option3(indx).Top) * scrya)
            Option3(indx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option3(indx).Height) * scrya)
            Option3(indx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option3(indx).Width) * scrxa)
            Option3(indx).Font = VB6.FontChangeSize(Option3(indx).Font, CSng(fsize))
        Next

        For indx = 0 To 1
            Option5(indx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(indx).Left) * scrxa)
            Option5(indx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(indx).Top) * scrya)
            Option5(indx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option5(indx).Height) * scrya)
            Option5(indx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option5(indx).Width) * scrxa)
            Option5(indx).Font = VB6.FontChangeSize(Option5(indx).Font, CSng(fsize))
        Next

        For indx = 0 To 1
            Option6(indx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(indx).Left) * scrxa)
            Option6(indx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(indx).Top) * scrya)
            Option6(indx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(Option6(indx).Height) * scrya)
            Option6(indx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Option6(indx).Width) * scrxa)
            Option6(indx).Font = VB6.FontChangeSize(Option6(indx).Font, CSng(fsize))
        Next

        ' optformat is the last control array handled, and it follows the same twips steps as
        ' Option3 to Option6.
        For indx = 0 To 1
            optformat(indx).Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(optformat(indx).Left) * scrxa)
            optformat(indx).Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(optformat(indx).Top) * scrya)
            optformat(indx).Height = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(optformat(indx).Height) * scrya)
            optformat(indx).Width = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(optformat(indx).Width) * scrxa)
            optformat(indx).Font = VB6.FontChangeSize(optformat(indx).Font, CSng(fsize))
        Next

        ' From here, single controls are scaled one at a time in a fixed step order: Left, then
        ' Top, then Height, then Width, then font. A control added to the form follows the resize
        ' only if it gets its own block like these.
        cancel.Left = CInt(cancel.Left * scrxa)
        cancel.Top = CInt(cancel.Top * scrya)
        cancel.Height = CInt(cancel.Height * scrya)
        cancel.Width = CInt(cancel.Width * scrxa)
        cancel.Font = VB6.FontChangeSize(cancel.Font, CSng(fsize))

        run.Left = CInt(run.Left * scrxa)
        run.Top = CInt(run.Top * scrya)
        run.Height = CInt(run.Height * scrya)
        run.Width = CInt(run.Width * scrxa)
        run.Font = VB6.FontChangeSize(run.Font, CSng(fsize))

        Help.Left = CInt(Help.Left * scrxa)
        Help.Top = CInt(Help.Top * scrya)
        Help.Height = CInt(Help.Height * scrya)
        Help.Width = CInt(Help.Width * scrxa)
        Help.Font = VB6.FontChangeSize(Help.Font, CSng(fsize))

        ' icsfname, icsin and icslabel are scaled separately rather than as a group. Each rounds
        ' its own Left and Top, so their spacing relative to one another can shift by a pixel.
        icsfname.Left = CInt(icsfname.Left * scrxa)
        icsfname.Top = CInt(icsfname.Top * scrya)
        icsfname.Height = CInt(icsfname.Height * scrya)
        icsfname.Width = CInt(icsfname.Width * scrxa)
        icsfname.Font = VB6.FontChangeSize(icsfname.Font, CSng(fsize))

        ' The four time boxes tim1hh, tim1mm, tim2hh and tim2mm each get the full treatment. No
        ' block reads another control's values, so the blocks can be reordered without changing
        ' the result.
        tim1hh.Left = CInt(tim1hh.Left * scrxa)
        tim1hh.Top = CInt(tim1hh.Top * scrya)
        tim1hh.Height = CInt(tim1hh.Height * scrya)
        tim1hh.Width = CInt(tim1hh.Width * scrxa)
        tim1hh.Font = VB6.FontChangeSize(tim1hh.Font, CSng(fsize))

        tim1mm.Left = CInt(tim1mm.Left * scrxa)
        tim1mm.Top = CInt(tim1mm.Top * scrya)
        tim1mm.Height = CInt(tim1mm.Height * scrya)
        tim1mm.Width = CInt(tim1mm.Width * scrxa)
        tim1mm.Font = VB6.FontChangeSize(tim1mm.Font, CSng(fsize))

        tim2hh.Left = CInt(tim2hh.Left * scrxa)
        tim2hh.Top = CInt(tim2hh.Top * scrya)
        tim2hh.Height = CInt(tim2hh.Height * scrya)
        tim2hh.Width = CInt(tim2hh.Width * scrxa)
        tim2hh.Font = VB6.FontChangeSize(tim2hh.Font, CSng(fsize))

        tim2mm.Left = CInt(tim2mm.Left * scrxa)
        tim2mm.Top = CInt(tim2mm.Top * scrya)
        tim2mm.Height = CInt(tim2mm.Height * scrya)
        tim2mm.Width = CInt(tim2mm.Width * scrxa)
        tim2mm.Font = VB6.FontChangeSize(tim2mm.Font, CSng(fsize))

        ' The six date parts for the first and second dates use the same arithmetic. Their
        ' relative layout is kept only up to the separate CInt rounding of each control.
        dat1mm.Left = CInt(dat1mm.Left * scrxa)
        dat1mm.Top = CInt(dat1mm.Top * scrya)
        dat1mm.Height = CInt(dat1mm.Height * scrya)
        dat1mm.Width = CInt(dat1mm.Width * scrxa)
        dat1mm.Font = VB6.FontChangeSize(dat1mm.Font, CSng(fsize))

        dat1dd.Left = CInt(dat1dd.Left * scrxa)
        dat1dd.Top = CInt(dat1dd.Top * scrya)
        dat1dd.Height = CInt(dat1dd.Height * scrya)
        dat1dd.Width = CInt(dat1dd.Width * scrxa)
        dat1dd.Font = VB6.FontChangeSize(dat1dd.Font, CSng(fsize))

        dat1yy.Left = CInt(dat1yy.Left * scrxa)
        dat1yy.Top = CInt(dat1yy.Top * scrya)
        dat1yy.Height = CInt(dat1yy.Height * scrya)
        dat1yy.Width = CInt(dat1yy.Width * scrxa)
        dat1yy.Font = VB6.FontChangeSize(dat1yy.Font, CSng(fsize))

        dat2mm.Left = CInt(dat2mm.Left * scrxa)
        dat2mm.Top = CInt(dat2mm.Top * scrya)
        dat2mm.Height = CInt(dat2mm.Height * scrya)
        dat2mm.Width = CInt(dat2mm.Width * scrxa)
        dat2mm.Font = VB6.FontChangeSize(dat2mm.Font, CSng(fsize))

        dat2dd.Left = CInt(dat2dd.Left * scrxa)
        dat2dd.Top = CInt(dat2dd.Top * scrya)
        dat2dd.Height = CInt(dat2dd.Height * scrya)
        dat2dd.Width = CInt(dat2dd.Width * scrxa)
        dat2dd.Font = VB6.FontChangeSize(dat2dd.Font, CSng(fsize))

        dat2yy.Left = CInt(dat2yy.Left * scrxa)
        dat2yy.Top = CInt(dat2yy.Top * scrya)
        dat2yy.Height = CInt(dat2yy.Height * scrya)
        dat2yy.Width = CInt(dat2yy.Width * scrxa)
        dat2yy.Font = VB6.FontChangeSize(dat2yy.Font, CSng(fsize))

        icsin.Left = CInt(icsin.Left * scrxa)
        icsin.Top = CInt(icsin.Top * scrya)
        icsin.Height = CInt(icsin.Height * scrya)
        icsin.Width = CInt(icsin.Width * scrxa)
        icsin.Font = VB6.FontChangeSize(icsin.Font, CSng(fsize))

        icslabel.Left = CInt(icslabel.Left * scrxa)
        icslabel.Top = CInt(icslabel.Top * scrya)
        icslabel.Height = CInt(icslabel.Height * scrya)
        icslabel.Width = CInt(icslabel.Width * scrxa)
        icslabel.Font = VB6.FontChangeSize(icslabel.Font, CSng(fsize))

        ipsfname.Left = CInt(ipsfname.Left * scrxa)
        ipsfname.Top = CInt(ipsfname.Top * scrya)
        ipsfname.Height = CInt(ipsfname.Height * scrya)
        ipsfname.Width = CInt(ipsfname.Width * scrxa)
        ipsfname.Font = VB6.FontChangeSize(ipsfname.Font, CSng(fsize))

        ipsin.Left = CInt(ipsin.Left * scrxa)
        ipsin.Top = CInt(ipsin.Top * scrya)
        ipsin.Height = CInt(ipsin.Height * scrya)
        ipsin.Width = CInt(ipsin.Width * scrxa)
        ipsin.Font = VB6.FontChangeSize(ipsin.Font, CSng(fsize))

        ipslabel.Left = CInt(ipslabel.Left * scrxa)
        ipslabel.Top = CInt(ipslabel.Top * scrya)
        ipslabel.Height = CInt(ipslabel.Height * scrya)
        ipslabel.Width = CInt(ipslabel.Width * scrxa)
        ipslabel.Font = VB6.FontChangeSize(ipslabel.Font, CSng(fsize))

        numcplab.Left = CInt(numcplab.Left * scrxa)
        numcplab.Top = CInt(numcplab.Top * scrya)
        numcplab.Height = CInt(numcplab.Height * scrya)
        numcplab.Width = CInt(numcplab.Width * scrxa)
        numcplab.Font = VB6.FontChangeSize(numcplab.Font, CSng(fsize))

        ' numcptext gets Left, Top, Width and font but no Height assignment, so its height is not
        ' scaled by scrya here.
        numcptext.Left = CInt(numcptext.Left * scrxa)
        numcptext.Top = CInt(numcptext.Top * scrya)
        numcptext.Width = CInt(numcptext.Width * scrxa)
        numcptext.Font = VB6.FontChangeSize(numcptext.Font, CSng(fsize))

        ' Appends the strings 1 through 141 after any items already present; the format "#0" adds
        ' no leading zero, so 7 stays 7. A second call to sizeIt appends another run, and the list
        ' would then hold 282 entries.
        For indx = 1 To 141
            numcptext.Items.Add(VB6.Format(indx, "#0"))
        Next

        ' numzaaptext follows the same pattern as numcptext: its height is not scaled, and it gets
        ' its own fill of 1 to 141.
        numzaaptext.Left = CInt(numzaaptext.Left * scrxa)
        numzaaptext.Top = CInt(numzaaptext.Top * scrya)
        numzaaptext.Width = CInt(numzaaptext.Width * scrxa)
        numzaaptext.Font = VB6.FontChangeSize(numzaaptext.Font, CSng(fsize))

        ' The fill appends to the existing items in the same way, so this list also grows by 141
        ' on each call.
        For indx = 1 To 141
            numzaaptext.Items.Add(VB6.Format(indx, "#0"))
        Next

        numzaaplab.Left = CInt(numzaaplab.Left * scrxa)
        numzaaplab.Top = CInt(numzaaplab.Top * scrya)
        numzaaplab.Height = CInt(numzaaplab.Height * scrya)
        numzaaplab.Width = CInt(numzaaplab.Width * scrxa)
        numzaaplab.Font = VB6.FontChangeSize(numzaaplab.Font, CSng(fsize))

        ' numziiptext is the third list filled with 1 to 141. Each list is filled by its own loop,
        ' so each holds a separate copy of the same strings.
        numziiptext.Left = CInt(numziiptext.Left * scrxa)
        numziiptext.Top = CInt(numziiptext.Top * scrya)
        numziiptext.Width = CInt(numziiptext.Width * scrxa)
        numziiptext.Font = VB6.FontChangeSize(numziiptext.Font, CSng(fsize))

        For indx = 1 To 141
            numziiptext.Items.Add(VB6.Format(indx, "#0"))
        Next

        numziiplab.Left = CInt(numziiplab.Left * scrxa)
        numziiplab.Top = CInt(numziiplab.Top * scrya)
        numziiplab.Height = CInt(numziiplab.Height * scrya)
        numziiplab.Width = CInt(numziiplab.Width * scrxa)
        numziiplab.Font = VB6.FontChangeSize(numziiplab.Font, CSng(fsize))

        ' The five out label and name controls are scaled in pairs. A label and its name control
        ' round separately, so the gap between them can change by a pixel.
        out1lab.Left = CInt(out1lab.Left * scrxa)
        out1lab.Top = CInt(out1lab.Top * scrya)
        out1lab.Height = CInt(out1lab.Height * scrya)
        out1lab.Width = CInt(out1lab.Width * scrxa)
        out1lab.Font = VB6.FontChangeSize(out1lab.Font, CSng(fsize))

        out1name.Left = CInt(out1name.Left * scrxa)
        out1name.Top = CInt(out1name.Top * scrya)
        out1name.Height = CInt(out1name.Height * scrya)
        out1name.Width = CInt(out1name.Width * scrxa)
        out1name.Font = VB6.FontChangeSize(out1name.Font, CSng(fsize))

        out2lab.Left = CInt(out2lab.Left * scrxa)
        out2lab.Top = CInt(out2lab.Top * scrya)
        out2lab.Height = CInt(out2lab.Height * scrya)
        out2lab.Width = CInt(out2lab.Width * scrxa)
        out2lab.Font = VB6.FontChangeSize(out2lab.Font, CSng(fsize))

        out2name.Left = CInt(out2name.Left * scrxa)
        out2name.Top = CInt(out2name.Top * scrya)
        out2name.Height = CInt(out2name.Height * scrya)
        out2name.Width = CInt(out2name.Width * scrxa)
        out2name.Font = VB6.FontChangeSize(out2name.Font, CSng(fsize))

        out3lab.Left = CInt(out3lab.Left * scrxa)
        out3lab.Top = CInt(out3lab.Top * scrya)
        out3lab.Height = CInt(out3lab.Height * scrya)
        out3lab.Width = CInt(out3lab.Width * scrxa)
        out3lab.Font = VB6.FontChangeSize(out3lab.Font, CSng(fsize))

        out3name.Left = CInt(out3name.Left * scrxa)
        out3name.Top = CInt(out3name.Top * scrya)
        out3name.Height = CInt(out3name.Height * scrya)
        out3name.Width = CInt(out3name.Width * scrxa)
        out3name.Font = VB6.FontChangeSize(out3name.Font, CSng(fsize))

        out4lab.Left = CInt(out4lab.Left * scrxa)
        out4lab.Top = CInt(out4lab.Top * scrya)
        out4lab.Height = CInt(out4lab.Height * scrya)
        out4lab.Width = CInt(out4lab.Width * scrxa)
        out4lab.Font = VB6.FontChangeSize(out4lab.Font, CSng(fsize))

        out4name.Left = CInt(out4name.Left * scrxa)
        out4name.Top = CInt(out4name.Top * scrya)
        out4name.Height = CInt(out4name.Height * scrya)
        out4name.Width = CInt(out4name.Width * scrxa)
        out4name.Font = VB6.FontChangeSize(out4name.Font, CSng(fsize))

        out5lab.Left = CInt(out5lab.Left * scrxa)
        out5lab.Top = CInt(out5lab.Top * scrya)
        out5lab.Height = CInt(out5lab.Height * scrya)
        out5lab.Width = CInt(out5lab.Width * scrxa)
        out5lab.Font = VB6.FontChangeSize(out5lab.Font, CSng(fsize))

        out5name.Left = CInt(out5name.Left * scrxa)
        out5name.Top = CInt(out5name.Top * scrya)
        out5name.Height = CInt(out5name.Height * scrya)
        out5name.Width = CInt(out5name.Width * scrxa)
        out5name.Font = VB6.FontChangeSize(out5name.Font, CSng(fsize))

        ' Picture1 to Picture5 use the direct pixel arithmetic, not the twips round trip used for
        ' the form and the later option arrays.
        Picture1.Left = CInt(Picture1.Left * scrxa)
        Picture1.Top = CInt(Picture1.Top * scrya)
        Picture1.Height = CInt(Picture1.Height * scrya)
        Picture1.Width = CInt(Picture1.Width * scrxa)
        Picture1.Font = VB6.FontChangeSize(Picture1.Font, CSng(fsize))

        Picture2.Left = CInt(Picture2.Left * scrxa)
        Picture2.Top = CInt(Picture2.Top * scrya)
        Picture2.Height = CInt(Picture2.Height * scrya)
        Picture2.Width = CInt(Picture2.Width * scrxa)
        Picture2.Font = VB6.FontChangeSize(Picture2.Font, CSng(fsize))

        Picture3.Left = CInt(Picture3.Left * scrxa)
        Picture3.Top = CInt(Picture3.Top * scrya)
        Picture3.Height = CInt(Picture3.Height * scrya)
        Picture3.Width = CInt(Picture3.Width * scrxa)
        Picture3.Font = VB6.FontChangeSize(Picture3.Font, CSng(fsize))

        Picture4.Left = CInt(Picture4.Left * scrxa)
        Picture4.Top = CInt(Picture4.Top * scrya)
        Picture4.Height = CInt(Picture4.Height * scrya)
        Picture4.Width = CInt(Picture4.Width * scrxa)
        Picture4.Font = VB6.FontChangeSize(Picture4.Font, CSng(fsize))

        Picture5.Left = CInt(Picture5.Left * scrxa)
        Picture5.Top = CInt(Picture5.Top * scrya)
        Picture5.Height = CInt(Picture5.Height * scrya)
        Picture5.Width = CInt(Picture5.Width * scrxa)
        Picture5.Font = VB6.FontChangeSize(Picture5.Font, CSng(fsize))

        ' rep1out to rep5out follow, with one block each in numeric order and the same five steps.
        rep1out.Left = CInt(rep1out.Left * scrxa)
        rep1out.Top = CInt(rep1out.Top * scrya)
        rep1out.Height = CInt(rep1out.Height * scrya)
        rep1out.Width = CInt(rep1out.Width * scrxa)
        rep1out.Font = VB6.FontChangeSize(rep1out.Font, CSng(fsize))

        rep2out.Left = CInt(rep2out.Left * scrxa)
        rep2out.Top = CInt(rep2out.Top * scrya)
        rep2out.Height = CInt(rep2out.Height * scrya)
        rep2out.Width = CInt(rep2out.Width * scrxa)
        rep2out.Font = VB6.FontChangeSize(rep2out.Font, CSng(fsize))

        rep3out.Left = CInt(rep3out.Left * scrxa)
        rep3out.Top = CInt(rep3out.Top * scrya)
        rep3out.Height = CInt(rep3out.Height * scrya)
        rep3out.Width = CInt(rep3out.Width * scrxa)
        rep3out.Font = VB6.FontChangeSize(rep3out.Font, CSng(fsize))

        rep4out.Left = CInt(rep4out.Left * scrxa)
        rep4out.Top = CInt(rep4out.Top * scrya)
        rep4out.Height = CInt(rep4out.Height * scrya)
        rep4out.Width = CInt(rep4out.Width * scrxa)
        rep4out.Font = VB6.FontChangeSize(rep4out.Font, CSng(fsize))

        rep5out.Left = CInt(rep5out.Left * scrxa)
        rep5out.Top = CInt(rep5out.Top * scrya)
        rep5out.Height = CInt(rep5out.Height * scrya)
        rep5out.Width = CInt(rep5out.Width * scrxa)
        rep5out.Font = VB6.FontChangeSize(rep5out.Font, CSng(fsize))

        ' rmfin and rmfinf are scaled by the same rules as the other single controls.
        rmfin.Left = CInt(rmfin.Left * scrxa)
        rmfin.Top = CInt(rmfin.Top * scrya)
        rmfin.Height = CInt(rmfin.Height * scrya)
        rmfin.Width = CInt(rmfin.Width * scrxa)
        rmfin.Font = VB6.FontChangeSize(rmfin.Font, CSng(fsize))

        rmfinf.Left = CInt(rmfinf.Left * scrxa)
        rmfinf.Top = CInt(rmfinf.Top * scrya)
        rmfinf.Height = CInt(rmfinf.Height * scrya)
        rmfinf.Width = CInt(rmfinf.Width * scrxa)
        rmfinf.Font = VB6.FontChangeSize(rmfinf.Font, CSng(fsize))

        ' sysidlab and sysidtext are the last controls to be scaled.
        sysidlab.Left = CInt(sysidlab.Left * scrxa)
        sysidlab.Top = CInt(sysidlab.Top * scrya)
        sysidlab.Height = CInt(sysidlab.Height * scrya)
        sysidlab.Width = CInt(sysidlab.Width * scrxa)
        sysidlab.Font = VB6.FontChangeSize(sysidlab.Font, CSng(fsize))

        ' Unlike the three numeric lists, sysidtext does have its Height scaled by scrya.
        sysidtext.Left = CInt(sysidtext.Left * scrxa)
        sysidtext.Top = CInt(sysidtext.Top * scrya)
        sysidtext.Height = CInt(sysidtext.Height * scrya)
        sysidtext.Width = CInt(sysidtext.Width * scrxa)
        sysidtext.Font = VB6.FontChangeSize(sysidtext.Font, CSng(fsize))

        ' Restores the normal cursor once every control above has been scaled and the lists
        ' filled.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
#End Region
End Class
