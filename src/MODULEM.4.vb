' Copies module-level settings and workload arrays into the controls of several configuration
' forms, and decides which controls are visible or enabled. sfillipscr and sfillzpscr each set up
' a processor configuration form from its switches and values, then fill that form's workload page
' from entry 1 and its LPAR page. sfilliwrk and sfillscr2 show workloads twenty per page, hide the
' unused rows and place a Next or Back button under the last row shown. sfillscr1 puts the config
' filename into every window caption and fills the first general screen. Workload arrays are
' indexed 1 to nas, while the row control arrays are indexed 0 to 19.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Module MODULEM
	
	''' <summary>
	''' Fills up to 20 rows of the workload grid starting at workload startw, so row i-1 shows
	''' workload startw+i-1; for example, startw=21 and nas=27 put workloads 21 to 27 in rows 0 to
	''' 6.
	''' </summary>
	Public Sub sfilliwrk(ByRef startw As Integer)
		
		Dim j As Integer
		Dim i As Integer
		' j starts one below startw because it is incremented at the top of each pass.
		j = startw - 1
		For i = 1 To 20
			j = j + 1
			' Leaving with Exit For keeps i at the first unused row number, and the hiding loop
			' below starts from that value.
			If j > nas Then
				Exit For
			End If
			iworkl_Form.wklnum(i - 1).Text = VB6.Format(j, F2)
			iworkl_Form.wklname(i - 1).Text = spcfix(wkl(j))
			iworkl_Form.plnth(i - 1).Text = VB6.Format(ifpath(j), "####0.000000")
			iworkl_Form.arriv(i - 1).Text = VB6.Format(FARRIV(j), f72)
			iworkl_Form.iorate(i - 1).Text = VB6.Format(FIOR(j), F61)
			' Entries of type "B" show the terminal count with two decimals; every other type uses
			' the f5 format.
			If MS(j) = "B" Then
				iworkl_Form.numterm(i - 1).Text = VB6.Format(ftermx(j), "####.00")
			Else
				iworkl_Form.numterm(i - 1).Text = VB6.Format(ftermx(j), f5)
			End If 
			iworkl_Form.type(i - 1).Text = spcfix(MS(j))
			iworkl_Form.wklnum(i - 1).Visible = True
			iworkl_Form.wklname(i - 1).Visible = True
			iworkl_Form.plnth(i - 1).Visible = True
			iworkl_Form.arriv(i - 1).Visible = True
			iworkl_Form.iorate(i - 1).Visible = True
			iworkl_Form.numterm(i - 1).Visible = True
			iworkl_Form.type(i - 1).Visible = True
		Next i
		' Starts from the i left by the first loop: when all 20 rows were filled i is 21 and
		' nothing is hidden, while an exit at i=8 hides rows 7 to 19.
		For i = i To 20
			iworkl_Form.wklnum(i - 1).Visible = False
			iworkl_Form.wklname(i - 1).Visible = False
			iworkl_Form.plnth(i - 1).Visible = False
			iworkl_Form.arriv(i - 1).Visible = False
			iworkl_Form.iorate(i - 1).Visible = False
			iworkl_Form.numterm(i - 1).Visible = False
			iworkl_Form.type(i - 1).Visible = False
		Next i
		
		' With 20 or fewer workloads one page holds them all, so the paging button is not needed.
		If nas < 21 Then
			iworkl_Form.Next_Renamed.Visible = False
			Exit Sub
		End If
		' Only two pages are handled: a start of 1 gives a Next button under row 19, and any other
		' start gives a Back button.
		If startw = 1 Then
			If nas < 21 Then
				iworkl_Form.Next_Renamed.Visible = False
				Exit Sub
			End If
			' Converts to twips, adds the row height to its top and converts back, so the button
			' sits directly below the last row.
			iworkl_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(iworkl_Form.wklname(19).Top) + VB6.PixelsToTwipsY(iworkl_Form.wklname(19).Height))
			iworkl_Form.Next_Renamed.Text = "Next"
			iworkl_Form.Next_Renamed.Visible = True
		Else
			iworkl_Form.Next_Renamed.Text = "Back"
			' When the page starts at workload 21, workload nas sits in row nas-21; for example,
			' nas=27 puts it in row 6, so Back goes right under that row.
			iworkl_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(iworkl_Form.wklname(nas - 21).Top) + VB6.PixelsToTwipsY(iworkl_Form.wklname(nas - 21).Height))
			iworkl_Form.Next_Renamed.Visible = True
		End If
	End Sub
	''' <summary>
	''' Sets up the ZIIP configuration form from ziipsw, zaapsw, zAAPonzIIP, ihonor and the ZIIP
	''' processor values, then fills the ZIIP workload and LPAR pages.
	''' </summary>
	Public Sub sfillipscr()
		Dim i As Integer
		' The checkbox starts disabled and is re-enabled below only when ziipsw is 1 and zaapsw is
		' 0.
		iconfig_Form.zAAPonzIIPCB.Enabled = False
		If ziipsw = 1 Then
			iconfig_Form.Option1.Checked = True
			iconfig_Form.Option2.Checked = False
			' The enable branch covers labels 1 to 4, while the disable branch touches only 2 to
			' 4, so label1(1) keeps whatever state it had.
			For i = 1 To 4
				iconfig_Form.label1(i).Enabled = True
			Next i
			iconfig_Form.cpudescr.Enabled = True
			iconfig_Form.numcpus.Enabled = True
			iconfig_Form.cpudescr.Enabled = True
			iconfig_Form.CPUSPEED.Enabled = True
			iconfig_Form.numlpars.Enabled = True
			iconfig_Form.sel.Enabled = True
			
			If zaapsw = 0 Then
				iconfig_Form.zAAPonzIIPCB.Enabled = True
			End If 
		Else
			iconfig_Form.Option1.Checked = False
			iconfig_Form.Option2.Checked = True
			For i = 2 To 4
				iconfig_Form.label1(i).Enabled = False
			Next i
			iconfig_Form.cpudescr.Enabled = False
			iconfig_Form.numcpus.Enabled = False
			iconfig_Form.cpudescr.Enabled = False
			iconfig_Form.CPUSPEED.Enabled = False
			iconfig_Form.numlpars.Enabled = False
			iconfig_Form.sel.Enabled = False
		End If 
		' The checkbox state is taken directly from zAAPonzIIP, whether or not the checkbox is
		' enabled.
		iconfig_Form.zAAPonzIIPCB.CheckState = zAAPonzIIP
		
		iconfig_Form.cpudescr.Text = ICPU
		iconfig_Form.CPUSPEED.Text = VB6.Format(ifmips, "####.00")
		iconfig_Form.numcpus.Text = CStr(incpu)
		iconfig_Form.numlpars.Text = VB6.Format(imlpars, F2)
		iconfig_Form.zAAPonzIIPCB.CheckState = zAAPonzIIP
		' An ihonor of 1 selects Option5; any other value selects Option6.
		If ihonor = 1 Then
			iconfig_Form.Option5.Checked = True
			iconfig_Form.Option6.Checked = False
		Else
			iconfig_Form.Option5.Checked = False
			iconfig_Form.Option6.Checked = True
		End If 
		
		' sfilliwrk takes startw ByRef, so the 1 is passed through a local; a start of 1 shows the
		' first page and its Next button.
		i = 1
		
		sfilliwrk(i)
		
		' The extra parentheses make the argument an expression, so sfillilp receives a copy of 1
		' even if its parameter is ByRef.
		ilparscr_Form.sfillilp((1))
		
	End Sub
	''' <summary>
	''' Sets up the ZAAP configuration form from zaapsw, zhonor and the ZAAP processor values, then
	''' fills the ZAAP workload and LPAR pages.
	''' </summary>
	Public Sub sfillzpscr()
		Dim i As Integer
		' Besides the text fields, this switch also enables or disables Picture3 and both honor
		' options, unlike the ZIIP form.
		If zaapsw = 1 Then
			zconfig_Form.Option1.Checked = True
			zconfig_Form.Option2.Checked = False
			For i = 1 To 5
				zconfig_Form.label1(i).Enabled = True
			Next i
			zconfig_Form.cpudescr.Enabled = True
			zconfig_Form.numcpus.Enabled = True
			zconfig_Form.CPUSPEED.Enabled = True
			zconfig_Form.numlpars.Enabled = True
			zconfig_Form.sel.Enabled = True
			zconfig_Form.Picture3.Enabled = True
			zconfig_Form.Option5.Enabled = True
			zconfig_Form.Option6.Enabled = True
		Else
			zconfig_Form.Option1.Checked = False
			zconfig_Form.Option2.Checked = True
			' As on the ZIIP form, label1(1) is left out of the disable loop.
			For i = 2 To 5
				zconfig_Form.label1(i).Enabled = False
			Next i
			zconfig_Form.cpudescr.Enabled = False
			zconfig_Form.numcpus.Enabled = False
			zconfig_Form.CPUSPEED.Enabled = False
			zconfig_Form.numlpars.Enabled = False
			zconfig_Form.sel.Enabled = False
			zconfig_Form.Picture3.Enabled = False
			zconfig_Form.Option5.Enabled = False
			zconfig_Form.Option6.Enabled = False
		End If 
		zconfig_Form.cpudescr.Text = ZCPU
		zconfig_Form.CPUSPEED.Text = VB6.Format(zfmips, "####.00")
		zconfig_Form.numcpus.Text = CStr(zncpu)
		zconfig_Form.numlpars.Text = VB6.Format(zmlpars, F2)
		' A zhonor of 1 selects Option5; any other value selects Option6.
		If zhonor = 1 Then
			zconfig_Form.Option5.Checked = True
			zconfig_Form.Option6.Checked = False
		Else
			zconfig_Form.Option5.Checked = False
			zconfig_Form.Option6.Checked = True
		End If 
		'must start with 1
		i = 1
		
		sfillzwrk(i)
		
		zlparscr_Form.sfillzlp((1))
		
	End Sub
	''' <summary>
	''' Writes the config filename nam into the captions of all nine forms, then fills the general
	''' settings on the first screen.
	''' </summary>
	Public Sub sfillscr1()
		screen1s_Form.Text = "Configuration Screen (1 of 3)  Config Filename = " + nam
		screen2s_Form.Text = "Workloads Screen (2 of 3)  Config Filename = " + nam
		screen3s_Form.Text = "LPAR Screen (3 of 3)  Config Filename = " + nam
		zconfig_Form.Text = "ZAAP Configuration Screen  Config Filename = " + nam
		zworkl_Form.Text = "ZAAP Workload Screen  Config Filename = " + nam
		zlparscr_Form.Text = "ZAAP LPAR Screen  Config Filename = " + nam
		iconfig_Form.Text = "ZIIP Configuration Screen  Config Filename = " + nam
		iworkl_Form.Text = "ZIIP Workload Screen  Config Filename = " + nam
		ilparscr_Form.Text = "ZIIP LPAR Screen  Config Filename = " + nam
		
		' Text values go through spcfix, and numbers are formatted with fixed patterns such as
		' "######" and "0.0000".
		screen1s_Form.TITLE.Text = spcfix(title)
		screen1s_Form.TOTIME.Text = VB6.Format(FTOTIM, "######")
		screen1s_Form.INTERVAL.Text = VB6.Format(FINTER, "0.0000")
		screen1s_Form.REPINTERV.Text = VB6.Format(FRPINT, "######")
		screen1s_Form.cpudescr.Text = spcfix(cpu)
		screen1s_Form.CPUSPEED.Text = VB6.Format(fmips, f72)
		screen1s_Form.numcpus.Text = VB6.Format(NCPU, f6)
		screen1s_Form.PGRESP.Text = VB6.Format(FPFSRV, f63)
		screen1s_Form.ESRESP.Text = VB6.Format(FESRV, "0.000000")
		screen1s_Form.numwkl.Text = VB6.Format(nas, F2)
		screen1s_Form.numlpars.Text = VB6.Format(nlpars, F2)
		' An hypthr of "N" checks HiperN; any other value checks HiperY.
		If hypthr = "N" Then
			screen1s_Form.HiperN.Checked = True
		Else
			screen1s_Form.HiperY.Checked = True
		End If 
	End Sub
	''' <summary>
	''' Works like sfilliwrk but shows more columns and the del, rep, sel and mult controls per row,
	''' and it highlights the selected workload.
	''' </summary>
	Public Sub sfillscr2(ByRef startw As Integer)
		Dim j As Integer
		Dim i As Integer
		' j starts one below startw because it is incremented at the top of each pass.
		j = startw - 1
		For i = 1 To 20
			j = j + 1
			If j > nas Then
				Exit For
			End If
			screen2s_Form.wklnum(i - 1).Text = VB6.Format(j, F2)
			screen2s_Form.wklname(i - 1).Text = spcfix(wkl(j))
			screen2s_Form.prty(i - 1).Text = VB6.Format(fprty(j), f3)
			screen2s_Form.plnth(i - 1).Text = VB6.Format(FPATH(j), "####0.000000")
			screen2s_Form.arriv(i - 1).Text = VB6.Format(FARRIV(j), f72)
			screen2s_Form.iorate(i - 1).Text = VB6.Format(FIOR(j), F61)
			screen2s_Form.pfrate(i - 1).Text = VB6.Format(FPFR(j), f4)
			screen2s_Form.dskrate(i - 1).Text = VB6.Format(FIOSRV(j), "##.###0")
			screen2s_Form.erate(i - 1).Text = VB6.Format(FERATE(j), f5)
			' Entries of type "B" show the terminal count with two decimals; every other type uses
			' the f5 format.
			If MS(j) = "B" Then
				screen2s_Form.numterm(i - 1).Text = VB6.Format(ftermx(j), "####.00")
			Else
				screen2s_Form.numterm(i - 1).Text = VB6.Format(ftermx(j), f5)
			End If 
			screen2s_Form.type(i - 1).Text = spcfix(MS(j))
			' The row's workload number is read back from its text and compared with wklselected +
			' 1, so wklselected is zero-based; for example, wklselected=0 highlights workload 1.
			If wklselected = CInt(screen2s_Form.wklnum(i - 1).Text) - 1 Then
				' The selected row swaps the background and text colors used by every other row.
				screen2s_Form.wklname(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.wklname(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.prty(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.prty(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.plnth(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.plnth(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.arriv(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.arriv(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.iorate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.iorate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.pfrate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.pfrate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.dskrate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.dskrate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.erate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.erate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.numterm(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.numterm(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.type(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.type(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
			Else
				' Unselected rows have their colors reset on every fill, because the same row
				' controls show different workloads on each page and could still carry an earlier
				' highlight.
				screen2s_Form.wklname(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.wklname(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.prty(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.prty(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.plnth(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.plnth(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.arriv(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.arriv(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.iorate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.iorate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.pfrate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.pfrate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.dskrate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.dskrate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.erate(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.erate(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.numterm(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.numterm(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
				screen2s_Form.type(i - 1).BackColor = System.Drawing.ColorTranslator.FromOle(&H80000005)
				screen2s_Form.type(i - 1).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
			End If 
			screen2s_Form.del(i - 1).Visible = True
			screen2s_Form.rep(i - 1).Visible = True
			screen2s_Form.sel(i - 1).Visible = True
			screen2s_Form.wklnum(i - 1).Visible = True
			screen2s_Form.wklname(i - 1).Visible = True
			screen2s_Form.prty(i - 1).Visible = True
			screen2s_Form.plnth(i - 1).Visible = True
			screen2s_Form.mult(i - 1).Visible = True
			screen2s_Form.arriv(i - 1).Visible = True
			screen2s_Form.iorate(i - 1).Visible = True
			screen2s_Form.pfrate(i - 1).Visible = True
			screen2s_Form.dskrate(i - 1).Visible = True
			screen2s_Form.erate(i - 1).Visible = True
			screen2s_Form.numterm(i - 1).Visible = True
			screen2s_Form.type(i - 1).Visible = True
		Next i
		
		' Hides the rows left over after the last workload, using the i where the first loop
		' stopped.
		For i = i To 20
			screen2s_Form.del(i - 1).Visible = False
			screen2s_Form.rep(i - 1).Visible = False
			screen2s_Form.sel(i - 1).Visible = False
			screen2s_Form.wklnum(i - 1).Visible = False
			screen2s_Form.wklname(i - 1).Visible = False
			screen2s_Form.prty(i - 1).Visible = False
			screen2s_Form.plnth(i - 1).Visible = False
			screen2s_Form.mult(i - 1).Visible = False
			screen2s_Form.arriv(i - 1).Visible = False
			screen2s_Form.iorate(i - 1).Visible = False
			screen2s_Form.pfrate(i - 1).Visible = False
			screen2s_Form.dskrate(i - 1).Visible = False
			screen2s_Form.erate(i - 1).Visible = False
			screen2s_Form.numterm(i - 1).Visible = False
			screen2s_Form.type(i - 1).Visible = False
		Next i
		
		' With 20 or fewer workloads one page holds them all, so the paging button is not needed.
		If nas < 21 Then
			screen2s_Form.Next_Renamed.Visible = False
			Exit Sub
		End If
		' Only two pages are handled: a start of 1 gives a Next button under row 19, and any other
		' start gives a Back button.
		If startw = 1 Then
			If nas < 21 Then
				screen2s_Form.Next_Renamed.Visible = False
				Exit Sub
			End If
			screen2s_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(screen2s_Form.wklname(19).Top) + VB6.PixelsToTwipsY(screen2s_Form.wklname(19).Height))
			screen2s_Form.Next_Renamed.Text = "Next"
			screen2s_Form.Next_Renamed.Visible = True
		Else
			screen2s_Form.Next_Renamed.Text = "Back"
			' When the page starts at workload 21, workload nas sits in row nas-21, so the Back
			' button is placed directly below that row.
			screen2s_Form.Next_Renamed.Top = VB6.TwipsToPixelsY(VB6.PixelsToTwipsY(screen2s_Form.wklname(nas - 21).Top) + VB6.PixelsToTwipsY(screen2s_Form.wklname(nas - 21).Height))
			screen2s_Form.Next_Renamed.Visible = True
		End If
	End Sub
End Module
