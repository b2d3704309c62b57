' Adds up quantities entered per floor in text boxes on this form and writes each total back into
' a SUM_ text box. Every calc_ method reads the five floor boxes KG, EG, OG1, OG2 and DG of one
' row, passes each text through is_leer, converts the result with CDbl and stores the Double sum
' as text. The eleven size methods, calc_2er to calc_12er, then also rebuild the shared field
' SUM_VERT from the boxes SUM_2er to SUM_12er, so SUM_VERT is only as current as those eleven
' boxes. The cabinet and accessory methods set their own total and leave SUM_VERT alone. The
' methods declare no return type and assign no return value, so they are called only for their
' effect on the controls.
Partial Public Class FRM_Zusammenfassung
    Inherits Form


    ''' <summary>
    ''' Row total for SCHRANK11er only; unlike the size methods it does not touch SUM_VERT, so a
    ''' change here never reaches the vertical sum.
    ''' </summary>
    Private Function calc_Schrank11er()
        ' The Double sum is turned into text with the current culture, so 2.5 shows with that
        ' culture's decimal separator and converts back under the same culture.
        SUM_SCHRANK11er.Text = CDbl(is_leer(KG_SCHRANK11er.Text)) + _
                               CDbl(is_leer(EG_SCHRANK11er.Text)) + _
                               CDbl(is_leer(OG1_SCHRANK11er.Text)) + _
                               CDbl(is_leer(OG2_SCHRANK11er.Text)) + _
                               CDbl(is_leer(DG_SCHRANK11er.Text))

    End Function
    ''' <summary>
    ''' Row total for SCHRANK16er, kept out of SUM_VERT in the same way as calc_Schrank11er.
    ''' </summary>
    Private Function calc_Schrank16er()
        ' Example: KG 1, EG 2, OG1 0, OG2 0, DG 1 writes 4 into SUM_SCHRANK16er.
        SUM_SCHRANK16er.Text = CDbl(is_leer(KG_SCHRANK16er.Text)) + _
                               CDbl(is_leer(EG_SCHRANK16er.Text)) + _
                               CDbl(is_leer(OG1_SCHRANK16er.Text)) + _
                               CDbl(is_leer(OG2_SCHRANK16er.Text)) + _
                               CDbl(is_leer(DG_SCHRANK16er.Text))

    End Function
    ''' <summary>
    ''' First of eleven methods with the same two steps: total one size row, then recompute SUM_VERT
    ''' across all size totals.
    ''' </summary>
    Private Function calc_2er()
        ' Each floor box goes through is_leer and then CDbl. Text that is not a number in the
        ' current culture counts as 0. Example: KG 2, EG 3, OG1 0, OG2 1, DG 0 gives 6.
        SUM_2er.Text = CDbl(is_leer(KG_2er.Text)) + _
                       CDbl(is_leer(EG_2er.Text)) + _
                       CDbl(is_leer(OG1_2er.Text)) + _
                       CDbl(is_leer(OG2_2er.Text)) + _
                       CDbl(is_leer(DG_2er.Text))


        ' Runs after SUM_2er.Text is set, so the fresh row total is read back and included. The
        ' other ten SUM_ boxes are read as they stand and are not recalculated here. Example:
        ' SUM_2er 6, SUM_3er 4, SUM_4er 2 and the rest 0 gives SUM_VERT 12.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern as calc_2er for the 3er row.
    ''' </summary>
    Private Function calc_3er()
        SUM_3er.Text = CDbl(is_leer(KG_3er.Text)) + _
                       CDbl(is_leer(EG_3er.Text)) + _
                       CDbl(is_leer(OG1_3er.Text)) + _
                       CDbl(is_leer(OG2_3er.Text)) + _
                       CDbl(is_leer(DG_3er.Text))
        ' Recomputed in full rather than adjusted by a difference, so SUM_VERT always matches the
        ' eleven boxes as they read at this moment.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 4er row.
    ''' </summary>
    Private Function calc_4er()
        SUM_4er.Text = CDbl(is_leer(KG_4er.Text)) + _
                       CDbl(is_leer(EG_4er.Text)) + _
                       CDbl(is_leer(OG1_4er.Text)) + _
                       CDbl(is_leer(OG2_4er.Text)) + _
                       CDbl(is_leer(DG_4er.Text))
        ' Reads SUM_4er after the line above has written it, so the new total counts; the line
        ' order matters.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 5er row.
    ''' </summary>
    Private Function calc_5er()
        SUM_5er.Text = CDbl(is_leer(KG_5er.Text)) + _
                       CDbl(is_leer(EG_5er.Text)) + _
                       CDbl(is_leer(OG1_5er.Text)) + _
                       CDbl(is_leer(OG2_5er.Text)) + _
                       CDbl(is_leer(DG_5er.Text))
        ' All eleven size methods end with this identical sum, so calling any one of them is
        ' enough to refresh SUM_VERT from the current totals.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 6er row.
    ''' </summary>
    Private Function calc_6er()
        SUM_6er.Text = CDbl(is_leer(KG_6er.Text)) + _
                       CDbl(is_leer(EG_6er.Text)) + _
                       CDbl(is_leer(OG1_6er.Text)) + _
                       CDbl(is_leer(OG2_6er.Text)) + _
                       CDbl(is_leer(DG_6er.Text))
        ' A SUM_ box that has not been recalculated since its floor boxes changed still feeds its
        ' old value into SUM_VERT.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 7er row.
    ''' </summary>
    Private Function calc_7er()
        SUM_7er.Text = CDbl(is_leer(KG_7er.Text)) + _
                       CDbl(is_leer(EG_7er.Text)) + _
                       CDbl(is_leer(OG1_7er.Text)) + _
                       CDbl(is_leer(OG2_7er.Text)) + _
                       CDbl(is_leer(DG_7er.Text))
        ' SUM_VERT receives a Double directly, with no text round trip like the row totals.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 8er row.
    ''' </summary>
    Private Function calc_8er()
        SUM_8er.Text = CDbl(is_leer(KG_8er.Text)) + _
                       CDbl(is_leer(EG_8er.Text)) + _
                       CDbl(is_leer(OG1_8er.Text)) + _
                       CDbl(is_leer(OG2_8er.Text)) + _
                       CDbl(is_leer(DG_8er.Text))
        ' Example: with SUM_8er just set to 5 and SUM_2er 3, all other size boxes 0, SUM_VERT
        ' becomes 8.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 9er row.
    ''' </summary>
    Private Function calc_9er()
        SUM_9er.Text = CDbl(is_leer(KG_9er.Text)) + _
                       CDbl(is_leer(EG_9er.Text)) + _
                       CDbl(is_leer(OG1_9er.Text)) + _
                       CDbl(is_leer(OG2_9er.Text)) + _
                       CDbl(is_leer(DG_9er.Text))
        ' Includes the SUM_9er value written just above.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 10er row.
    ''' </summary>
    Private Function calc_10er()
        SUM_10er.Text = CDbl(is_leer(KG_10er.Text)) + _
                       CDbl(is_leer(EG_10er.Text)) + _
                       CDbl(is_leer(OG1_10er.Text)) + _
                       CDbl(is_leer(OG2_10er.Text)) + _
                       CDbl(is_leer(DG_10er.Text))
        ' Every SUM_ box is again passed through is_leer before CDbl, exactly like the floor
        ' boxes.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Same pattern for the 11er row. It totals the 11er size row, not SCHRANK11er.
    ''' </summary>
    Private Function calc_11er()
        SUM_11er.Text = CDbl(is_leer(KG_11er.Text)) + _
                       CDbl(is_leer(EG_11er.Text)) + _
                       CDbl(is_leer(OG1_11er.Text)) + _
                       CDbl(is_leer(OG2_11er.Text)) + _
                       CDbl(is_leer(DG_11er.Text))
        ' Includes the SUM_11er value written just above.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    ''' <summary>
    ''' Last size method, same pattern for the 12er row.
    ''' </summary>
    Private Function calc_12er()
        SUM_12er.Text = CDbl(is_leer(KG_12er.Text)) + _
                       CDbl(is_leer(EG_12er.Text)) + _
                       CDbl(is_leer(OG1_12er.Text)) + _
                       CDbl(is_leer(OG2_12er.Text)) + _
                       CDbl(is_leer(DG_12er.Text))
        ' SUM_12er is the last term, so the sum covers sizes 2 through 12 with no gaps.
        SUM_VERT = CDbl(is_leer(SUM_2er.Text)) + _
                  CDbl(is_leer(SUM_3er.Text)) + _
                  CDbl(is_leer(SUM_4er.Text)) + _
                  CDbl(is_leer(SUM_5er.Text)) + _
                  CDbl(is_leer(SUM_6er.Text)) + _
                  CDbl(is_leer(SUM_7er.Text)) + _
                  CDbl(is_leer(SUM_8er.Text)) + _
                  CDbl(is_leer(SUM_9er.Text)) + _
                  CDbl(is_leer(SUM_10er.Text)) + _
                  CDbl(is_leer(SUM_11er.Text)) + _
                  CDbl(is_leer(SUM_12er.Text))
    End Function
    '' vertikale Summen -ENDE

    '' horizontale Summe -Anfang
    Private Function calc_KLEMMLEISTE()
        ' First of the horizontal row totals. It fills SUM_KLEMMLEISTE and does not recompute
        ' SUM_VERT.
        SUM_KLEMMLEISTE.Text = CDbl(is_leer(KG_KLEMMLEISTE.Text)) + _
                               CDbl(is_leer(EG_KLEMMLEISTE.Text)) + _
                               CDbl(is_leer(OG1_KLEMMLEISTE.Text)) + _
                               CDbl(is_leer(OG2_KLEMMLEISTE.Text)) + _
                               CDbl(is_leer(DG_KLEMMLEISTE.Text))


    End Function
    ''' <summary>
    ''' Five-floor total with the same CDbl rules as the sizes. Text that does not convert counts
    ''' as 0.
    ''' </summary>
    Private Function calc_THERMOSTAT()
        SUM_THERMOSTAT.Text = CDbl(is_leer(KG_THERMOSTAT.Text)) + _
                              CDbl(is_leer(EG_THERMOSTAT.Text)) + _
                              CDbl(is_leer(OG1_THERMOSTAT.Text)) + _
                              CDbl(is_leer(OG2_THERMOSTAT.Text)) + _
                              CDbl(is_leer(DG_THERMOSTAT.Text))

    End Function
    ''' <summary>
    ''' Row total for STELLANTRIEBE with no effect on SUM_VERT.
    ''' </summary>
    Private Function calc_STELLANTRIEBE()
        ' Example: EG 4, OG1 3, other floors 0 writes 7.
        SUM_STELLANTRIEBE.Text = CDbl(is_leer(KG_STELLANTRIEBE.Text)) + _
                                 CDbl(is_leer(EG_STELLANTRIEBE.Text)) + _
                                 CDbl(is_leer(OG1_STELLANTRIEBE.Text)) + _
                                 CDbl(is_leer(OG2_STELLANTRIEBE.Text)) + _
                                 CDbl(is_leer(DG_STELLANTRIEBE.Text))

    End Function
    ''' <summary>
    ''' Row total for SCHUTZROHR. The method name and the control names differ only in case.
    ''' </summary>
    Private Function calc_Schutzrohr()
        SUM_SCHUTZROHR.Text = CDbl(is_leer(KG_SCHUTZROHR.Text)) + _
                              CDbl(is_leer(EG_SCHUTZROHR.Text)) + _
                              CDbl(is_leer(OG1_SCHUTZROHR.Text)) + _
                              CDbl(is_leer(OG2_SCHUTZROHR.Text)) + _
                              CDbl(is_leer(DG_SCHUTZROHR.Text))

    End Function
    ''' <summary>
    ''' Row total for ESTRICHEMULSION. The five floor values are added as Doubles, so fractional
    ''' amounts such as 1.5 are kept and not rounded.
    ''' </summary>
    Private Function calc_Estrichemulsion()
        SUM_ESTRICHEMULSION.Text = CDbl(is_leer(KG_ESTRICHEMULSION.Text)) + _
                                   CDbl(is_leer(EG_ESTRICHEMULSION.Text)) + _
                                   CDbl(is_leer(OG1_ESTRICHEMULSION.Text)) + _
                                   CDbl(is_leer(OG2_ESTRICHEMULSION.Text)) + _
                                   CDbl(is_leer(DG_ESTRICHEMULSION.Text))

    End Function
    ''' <summary>
    ''' Row total for the Randdämmstreifen boxes, which use mixed case where most other rows are
    ''' upper case.
    ''' </summary>
    Private Function calc_RANDDÄMMSTREIFEN()
        SUM_Randdämmstreifen.Text = CDbl(is_leer(KG_Randdämmstreifen.Text)) + _
                                    CDbl(is_leer(EG_Randdämmstreifen.Text)) + _
                                    CDbl(is_leer(OG1_Randdämmstreifen.Text)) + _
                                    CDbl(is_leer(OG2_Randdämmstreifen.Text)) + _
                                    CDbl(is_leer(DG_Randdämmstreifen.Text))

    End Function
    ''' <summary>
    ''' Row total for FÜHRUNGSBÖGEN. The method name spells the umlauts as UE and OE while the
    ''' control names use Ü and Ö.
    ''' </summary>
    Private Function calc_FUEHRUNGSBOEGEN()
        SUM_FÜHRUNGSBÖGEN.Text = CDbl(is_leer(KG_FÜHRUNGSBÖGEN.Text)) + _
                                 CDbl(is_leer(EG_FÜHRUNGSBÖGEN.Text)) + _
                                 CDbl(is_leer(OG1_FÜHRUNGSBÖGEN.Text)) + _
                                 CDbl(is_leer(OG2_FÜHRUNGSBÖGEN.Text)) + _
                                 CDbl(is_leer(DG_FÜHRUNGSBÖGEN.Text))

    End Function
    ''' <summary>
    ''' Despite its name, this method reads and writes the FUGENSCHUTZPROFIL boxes.
    ''' </summary>
    Private Function calc_PESTREIFEN()
        ' Example: KG 2, EG 2, OG1 2, OG2 0, DG 0 writes 6 into SUM_FUGENSCHUTZPROFIL.
        SUM_FUGENSCHUTZPROFIL.Text = CDbl(is_leer(KG_FUGENSCHUTZPROFIL.Text)) + _
                                     CDbl(is_leer(EG_FUGENSCHUTZPROFIL.Text)) + _
                                     CDbl(is_leer(OG1_FUGENSCHUTZPROFIL.Text)) + _
                                     CDbl(is_leer(OG2_FUGENSCHUTZPROFIL.Text)) + _
                                     CDbl(is_leer(DG_FUGENSCHUTZPROFIL.Text))


    End Function

End Class
