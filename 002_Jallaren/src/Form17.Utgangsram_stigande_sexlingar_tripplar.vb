Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form17
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Applies each filter of group 114 in turn and keeps the rows whose number of rising or
	''' falling runs of exactly six steps e_tecken_stigandeval accepts. Each filter sees only the
	''' rows the previous filter kept, because antalet_kombinationer_utgangsram is set to the kept
	''' count at the end of each pass.
	''' </summary>
	Sub Kontrollera_antal_stigande_sexlingar()
		
		Dim antallika As Integer
		' These counters are Single, which holds whole numbers exactly only up to 16,777,216, so
		' row and filter counts must stay below that.
		Dim rad, ii, k As Single
		Dim k_2 As Byte
		Dim antal_stigande_minst_1 As Single
		Dim minst_stigande As Single
		' Indices run 0 to 13 and positions run 1 to spelobjekt, so spelobjekt must not exceed 13.
		' The value 250 marks a position that has no value.
		Dim hjalpram(13) As Byte
		
		For rad = 1 To antal_tvingat(114)
			antal_stigande_minst_1 = 0
			' When finns_rad is false, only this filter is skipped: it is neither applied nor shown
			' in the grid, and the later filters of group 114 still run.
			If Not finns_rad(aktivt_tvingatfilter(114, CInt(rad))) Then Continue For
			For ii = 1 To antalet_kombinationer_utgangsram
				' The step counter is reset for each row so that a run never carries over from the
				' previous row.
				antallika = 0
				For k = 1 To spelobjekt
					minst_stigande = 0
					' The 250 marker stays unless the filter allows the sign this row has at
					' position k. Stored values must fit in a Byte, and a stored 250 would itself
					' read as a break in the run.
					hjalpram(CInt(k)) = 250
					' A row has only one sign per position, so at most one of these three checks
					' sets a value. The value comes from stigande_utgangsram for this filter, sign
					' and position, read through Val and then CByte.
					If utgangssystem(aktivt_tvingatfilter(114, CInt(rad)), CInt(k), 1) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "1" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(114, CInt(rad)), 1, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(114, CInt(rad)), CInt(k), 2) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "2" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(114, CInt(rad)), 2, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(114, CInt(rad)), CInt(k), 3) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "3" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(114, CInt(rad)), 3, CInt(k))))
				Next 
				' The rising and falling branches are identical except for the direction of the
				' comparison.
				If stigande(aktivt_tvingatfilter(114, CInt(rad)), 6) = True Then
					For k_2 = 1 To spelobjekt - 1
						' A missing value on either side ends the current run. A run is counted
						' only if it has exactly six steps; antallika counts comparisons, so six
						' steps span seven positions.
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 6 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							' The comparison is strict, so two equal neighbours end a rising run
							' just as a drop does.
							If hjalpram(k_2) < hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								' Runs are counted only at exactly six steps. A run of seven steps
								' reaches antallika = 7 and is dropped when it closes, so longer
								' runs never count.
								If antallika = 6 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				Else
					For k_2 = 1 To spelobjekt - 1
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 6 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							If hjalpram(k_2) > hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 6 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				End If
				' A run that lasts to the last position is never closed inside the loop, so it is
				' checked once more here.
				If antallika = 6 Then minst_stigande = minst_stigande + 1
				' e_tecken_stigandeval gets the filter number, the run length and the number of
				' such runs, and returns True if the row is kept.
				If e_tecken_stigandeval(aktivt_tvingatfilter(114, CInt(rad)), 6, CInt(minst_stigande)) = True Then
					antal_stigande_minst_1 = antal_stigande_minst_1 + 1
					' This compacts the rows in place. The write index never passes ii, so no
					' unread row is overwritten. Entries after the new count are left stale and
					' are not read again because the count shrinks.
					filtreradenkelrad_usystem(CInt(antal_stigande_minst_1)) = filtreradenkelrad_usystem(CInt(ii))
				End If
			Next 
			testade_utgangsrader = testade_utgangsrader + 1
			' Int(10000 * x / y) / 100 truncates to two decimals. For example, 37 of 120 gives
			' 3083.33, which becomes 3083 and then 30.83.
			Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
			DataGridView2.Rows.Add()
			' antalfilter must equal the grid's row count before Add, so that antalfilter - 1
			' addresses the row just added.
			antalfilter = antalfilter + 1
			If stigande(aktivt_tvingatfilter(114, CInt(rad)), 6) = True Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Stigande sex steg "
			If stigande(aktivt_tvingatfilter(114, CInt(rad)), 6) = False Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Fallande sex steg "
			DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(114, CInt(rad))
			DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = antal_stigande_minst_1
			' This is the share of the rows that entered this filter, because
			' antalet_kombinationer_utgangsram still holds the count from before filtering.
			DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int(10000 * antal_stigande_minst_1 / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_stigande_minst_1) / antalet_kombinationer_utgangsram) / 100
			' antalet_kombinationer_grundram_fast is not changed here, so this column compares
			' every filter against the same base.
			DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_stigande_minst_1 / antalet_kombinationer_grundram_fast)) / 100
			' This must come after the grid cells, which need the count from before filtering.
			antalet_kombinationer_utgangsram = antal_stigande_minst_1
			' DoEvents lets the label and grid repaint during the long loop. It also lets other UI
			' events run between filters.
			My.Application.DoEvents()
		Next rad
		
	End Sub
	
	''' <summary>
	''' Same procedure as the six-step method, for filter group 113 and runs of exactly five steps.
	''' </summary>
	Sub Kontrollera_antal_stigande_femlingar()
		
		Dim antallika As Integer
		Dim rad, ii, k As Single
		Dim k_2 As Byte
		Dim antal_stigande_minst_1 As Single
		Dim minst_stigande As Single
		Dim hjalpram(13) As Byte
		
		For rad = 1 To antal_tvingat(113)
			' Here too a false finns_rad skips just this filter.
			If Not finns_rad(aktivt_tvingatfilter(113, CInt(rad))) Then Continue For
			antal_stigande_minst_1 = 0
			For ii = 1 To antalet_kombinationer_utgangsram
				antallika = 0
				For k = 1 To spelobjekt
					' Clearing the run count inside the position loop still leaves it at zero
					' before the scan below.
					minst_stigande = 0
					hjalpram(CInt(k)) = 250
					If utgangssystem(aktivt_tvingatfilter(113, CInt(rad)), CInt(k), 1) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "1" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(113, CInt(rad)), 1, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(113, CInt(rad)), CInt(k), 2) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "2" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(113, CInt(rad)), 2, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(113, CInt(rad)), CInt(k), 3) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "3" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(113, CInt(rad)), 3, CInt(k))))
				Next 
				If stigande(aktivt_tvingatfilter(113, CInt(rad)), 5) = True Then
					For k_2 = 1 To spelobjekt - 1
						' A missing value on either side closes the run. The run counts only if it
						' has exactly five steps.
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 5 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							If hjalpram(k_2) < hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								' A run of six or more falling or rising steps is not counted as a
								' five-step run.
								If antallika = 5 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				Else
					For k_2 = 1 To spelobjekt - 1
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 5 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							If hjalpram(k_2) > hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 5 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				End If
				' This closes a run that reaches the last position.
				If antallika = 5 Then minst_stigande = minst_stigande + 1
				If e_tecken_stigandeval(aktivt_tvingatfilter(113, CInt(rad)), 5, CInt(minst_stigande)) = True Then
					antal_stigande_minst_1 = antal_stigande_minst_1 + 1
					' Compacts the kept rows to the front. The write index is never ahead of ii.
					filtreradenkelrad_usystem(CInt(antal_stigande_minst_1)) = filtreradenkelrad_usystem(CInt(ii))
				End If
			Next 
			testade_utgangsrader = testade_utgangsrader + 1
			Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
			DataGridView2.Rows.Add()
			antalfilter = antalfilter + 1
			If stigande(aktivt_tvingatfilter(113, CInt(rad)), 5) = True Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Stigande fem steg "
			If stigande(aktivt_tvingatfilter(113, CInt(rad)), 5) = False Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Fallande fem steg "
			DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(113, CInt(rad))
			DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = antal_stigande_minst_1
			' The share is relative to the count before this filter, so shares from successive
			' filters compound.
			DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int(10000 * antal_stigande_minst_1 / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_stigande_minst_1) / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_stigande_minst_1 / antalet_kombinationer_grundram_fast)) / 100
			' Sets the input size for the next filter in the group to the kept count.
			antalet_kombinationer_utgangsram = antal_stigande_minst_1
			My.Application.DoEvents()
		Next rad
		
	End Sub
	
	''' <summary>
	''' Same procedure for filter group 112 with runs of exactly four steps. For example, the values
	''' 1, 3, 4, 6, 8 give four rising steps, so the count is 1. The values 1, 2, 3, 4, 5, 6 give
	''' five steps, so the count is 0.
	''' </summary>
	Sub Kontrollera_antal_stigande_fyrlingar()
		
		Dim antallika As Integer
		Dim rad, ii, k As Single
		Dim k_2 As Byte
		Dim antal_stigande_minst_1 As Single
		Dim minst_stigande As Single
		Dim hjalpram(13) As Byte
		
		For rad = 1 To antal_tvingat(112)
			If Not finns_rad(aktivt_tvingatfilter(112, CInt(rad))) Then Continue For
			antal_stigande_minst_1 = 0
			For ii = 1 To antalet_kombinationer_utgangsram
				antallika = 0
				' The run count is reset once per row, before the values are built. The scan below
				' needs it to start at zero.
				minst_stigande = 0
				For k = 1 To spelobjekt
					hjalpram(CInt(k)) = 250
					If utgangssystem(aktivt_tvingatfilter(112, CInt(rad)), CInt(k), 1) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "1" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(112, CInt(rad)), 1, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(112, CInt(rad)), CInt(k), 2) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "2" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(112, CInt(rad)), 2, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(112, CInt(rad)), CInt(k), 3) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "3" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(112, CInt(rad)), 3, CInt(k))))
				Next 
				If stigande(aktivt_tvingatfilter(112, CInt(rad)), 4) = True Then
					For k_2 = 1 To spelobjekt - 1
						' A position with no value splits the row into separate runs. A four-step
						' run ending just before such a position is still counted.
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 4 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							If hjalpram(k_2) < hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 4 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				Else
					For k_2 = 1 To spelobjekt - 1
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 4 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							' In the falling branch, equal values also end the run.
							If hjalpram(k_2) > hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 4 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				End If
				' This closes a run that reaches the last position.
				If antallika = 4 Then minst_stigande = minst_stigande + 1
				If e_tecken_stigandeval(aktivt_tvingatfilter(112, CInt(rad)), 4, CInt(minst_stigande)) = True Then
					antal_stigande_minst_1 = antal_stigande_minst_1 + 1
					' In-place compaction, as in the other methods.
					filtreradenkelrad_usystem(CInt(antal_stigande_minst_1)) = filtreradenkelrad_usystem(CInt(ii))
				End If
			Next 
			testade_utgangsrader = testade_utgangsrader + 1
			Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
			DataGridView2.Rows.Add()
			antalfilter = antalfilter + 1
			If stigande(aktivt_tvingatfilter(112, CInt(rad)), 4) = True Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Stigande fyra steg "
			If stigande(aktivt_tvingatfilter(112, CInt(rad)), 4) = False Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Fallande fyra steg "
			DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(112, CInt(rad))
			DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int(10000 * antal_stigande_minst_1 / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_stigande_minst_1) / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_stigande_minst_1 / antalet_kombinationer_grundram_fast)) / 100
			' The next filter in the group works only on the rows this one kept.
			antalet_kombinationer_utgangsram = antal_stigande_minst_1
			My.Application.DoEvents()
		Next rad
		
	End Sub
	
	''' <summary>
	''' Same procedure for filter group 111 with runs of exactly three steps. This method has no
	''' finns_rad check, so every filter up to antal_tvingat(111) is applied. For example, the
	''' values 2, 4, 7, 9, 5 rise three times and then fall, so the count is 1.
	''' </summary>
	Sub Kontrollera_antal_stigande_tripplar()
		
		Dim antallika As Integer
		Dim rad, ii, k As Single
		Dim k_2 As Byte
		Dim antal_stigande_minst_1 As Single
		Dim minst_stigande As Single
		Dim hjalpram(13) As Byte
		
		For rad = 1 To antal_tvingat(111)
			antal_stigande_minst_1 = 0
			For ii = 1 To antalet_kombinationer_utgangsram
				antallika = 0
				For k = 1 To spelobjekt
					minst_stigande = 0
					' Every position starts as missing and takes a value only when the filter
					' allows the row's sign there.
					hjalpram(CInt(k)) = 250
					If utgangssystem(aktivt_tvingatfilter(111, CInt(rad)), CInt(k), 1) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "1" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(111, CInt(rad)), 1, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(111, CInt(rad)), CInt(k), 2) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "2" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(111, CInt(rad)), 2, CInt(k))))
					If utgangssystem(aktivt_tvingatfilter(111, CInt(rad)), CInt(k), 3) And Mid(filtreradenkelrad_usystem(CInt(ii)), CInt(k), 1) = "3" Then hjalpram(CInt(k)) = CByte(Val(stigande_utgangsram(aktivt_tvingatfilter(111, CInt(rad)), 3, CInt(k))))
				Next 
				If stigande(aktivt_tvingatfilter(111, CInt(rad)), 3) = True Then
					For k_2 = 1 To spelobjekt - 1
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 3 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							' The step count rises only while values strictly increase.
							If hjalpram(k_2) < hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 3 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				Else
					For k_2 = 1 To spelobjekt - 1
						If hjalpram(k_2) = 250 Or hjalpram(k_2 + 1) = 250 Then
							If antallika = 3 Then minst_stigande = minst_stigande + 1
							antallika = 0
						Else
							If hjalpram(k_2) > hjalpram(k_2 + 1) Then
								antallika = antallika + 1
							Else
								If antallika = 3 Then minst_stigande = minst_stigande + 1
								antallika = 0
							End If
						End If
					Next 
				End If
				' This closes a three-step run that reaches the last position.
				If antallika = 3 Then minst_stigande = minst_stigande + 1
				If e_tecken_stigandeval(aktivt_tvingatfilter(111, CInt(rad)), 3, CInt(minst_stigande)) = True Then
					antal_stigande_minst_1 = antal_stigande_minst_1 + 1
					' Kept rows move to the front of filtreradenkelrad_usystem.
					filtreradenkelrad_usystem(CInt(antal_stigande_minst_1)) = filtreradenkelrad_usystem(CInt(ii))
				End If
			Next 
			testade_utgangsrader = testade_utgangsrader + 1
			Label6.Text = "Testade  " & Int(10000 * testade_utgangsrader / totalt_antal_utgangsfilter) / 100 & " %"
			DataGridView2.Rows.Add()
			antalfilter = antalfilter + 1
			If stigande(aktivt_tvingatfilter(111, CInt(rad)), 3) = True Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Stigande tre steg "
			If stigande(aktivt_tvingatfilter(111, CInt(rad)), 3) = False Then DataGridView2.Rows.Item(antalfilter - 1).Cells(0).Value = "U-Fallande tre steg "
			DataGridView2.Rows.Item(antalfilter - 1).Cells(1).Value = aktivt_tvingatfilter(111, CInt(rad))
			DataGridView2.Rows.Item(antalfilter - 1).Cells(2).Value = antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(3).Value = Int(10000 * antal_stigande_minst_1 / antalet_kombinationer_utgangsram) / 100
			DataGridView2.Rows.Item(antalfilter - 1).Cells(4).Value = antalet_kombinationer_utgangsram - antal_stigande_minst_1
			DataGridView2.Rows.Item(antalfilter - 1).Cells(5).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_stigande_minst_1) / antalet_kombinationer_utgangsram) / 100
			' The kept share of the fixed base total is truncated to two decimals.
			DataGridView2.Rows.Item(antalfilter - 1).Cells(6).Value = Int(10000 * (antal_stigande_minst_1 / antalet_kombinationer_grundram_fast)) / 100
			' The kept count becomes the input size for the next filter.
			antalet_kombinationer_utgangsram = antal_stigande_minst_1
			My.Application.DoEvents()
		Next rad
		
	End Sub
End Class
