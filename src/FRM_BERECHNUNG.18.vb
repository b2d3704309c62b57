' Loads a saved project file back into the calculation form, turning each stored value into the
' text of one control. The click handler asks for a .fml path, then calls read_xml once per field
' with an absolute XPath, that path and the same third argument, and writes the returned string
' straight into a control's Text. Apart from the system value, which passes through
' systemmatch_reverse, nothing is parsed, checked or recalculated on the way in. Each floor block
' has the same shape: a name with a fallback, twelve rooms, a memo, stored totals, then manifold
' and cabinet counts. The only state shared between steps is the chosen path and the form's
' controls.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Math
Imports System.Xml.XPath
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

#Region "Rausdrucken ohne Dialog"
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

#End Region

#End Region

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

#Region "Laden von Projekten"

    ''' <summary>
    ''' Fills the whole calculation form from one saved .fml file, field by field. It goes in a
    ''' fixed order: header first, then the floors KG, EG, OG1, OG2 and DG. Every value is addressed
    ''' by an absolute XPath below /GALRAFEN-BERECHNUNG, so renaming an element in the file format means
    ''' changing the matching path here as well.
    ''' </summary>
    Private Sub BTN_LADEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_LADEN.Click

        ' Holds the path picked in the dialog for the rest of the handler; every read_xml call
        ' below receives this same path, so all fields are filled from one file and the user is
        ' asked only once.
        Dim FILENAME As String
        ' The dialog only supplies a path and reads nothing itself; until the user confirms, no
        ' control on the form is touched.
        Dim file As New OpenFileDialog
        ' Filter syntax is label|pattern, so the list offers only files ending in .fml; the
        ' handler itself does not check the extension of the path it gets back.
        file.Filter = "GALRAFEN - Berechnung (*.fml)|*.fml"

        ' Any result other than OK, such as Cancel or closing the dialog, skips the whole block,
        ' so every field keeps what it had before, including the file name box.
        If file.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Dateispeicherort in einen String schreiben
            FILENAME = file.FileName

            ' The path is shown before the first value is read. Only the five floor-name reads sit
            ' inside Try, so an exception from any other read_xml call leaves the handler at that
            ' point; this box then names the new file while the fields after that read still hold
            ' their earlier values.
            INPUT_FILENAME.Text = FILENAME

            'Funktion zum Lesen der Berechnungen starten und Daten formatieren
            INPUT_SYSTEM.Text = systemmatch_reverse(read_xml("/GALRAFEN-BERECHNUNG/SYSTEM", FILENAME, "XYZ"))

            'ALLGEMEIN-Blatt einlesen
            ALL_BH_Text.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/NAME", FILENAME, "XYZ")
            ' Customer fields are copied one to one from the children of ALL/KUNDE, without
            ' trimming or format checks, so whatever string read_xml returns is what the user sees
            ' in the box.
            ALL_BH_STRASSE.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/STRASSE", FILENAME, "XYZ")
            ALL_BH_ORT.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/ORT", FILENAME, "XYZ")
            ALL_BH_TEL.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/TEL", FILENAME, "XYZ")
            ALL_BH_FAX.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/FAX", FILENAME, "XYZ")
            ' MAIL is the last of the six KUNDE children; the header text and project data that
            ' follow sit directly under ALL, one level above the customer fields, and their paths
            ' must keep that level.
            ALL_BH_MAIL.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KUNDE/MAIL", FILENAME, "XYZ")
            ALL_KOPFTEXT.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KOPFTEXT", FILENAME, "XYZ")
            ALL_KOPFTEXT.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/KOPFTEXT", FILENAME, "XYZ")
            ' PROJEKTNAME, DATUM and PROJEKTNUMMER are separate elements; nothing in this handler
            ' requires any of them to be non-empty, and no later step here reads them back.
            ALL_PROJEKTNAME.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/PROJEKTNAME", FILENAME, "XYZ")
            ' The date is kept as text and never parsed into a date value, so the file's spelling
            ' reaches the control unchanged and an oddly written date cannot make this assignment
            ' fail on its own.
            ALL_DATUM.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/DATUM", FILENAME, "XYZ")
            ' The element is PROJEKTNUMMER in capitals while the control is ALL_Projektnummer;
            ' Visual Basic ignores identifier case but XML names are case-sensitive, so only the
            ' element spelling in the path has to stay exact.
            ALL_Projektnummer.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/PROJEKTNUMMER", FILENAME, "XYZ")
            ' The element is spelled GROSSHANDEL with SS, whereas the control name uses ß; the two
            ' spellings are independent, and the path must keep SS for files that use that element
            ' name.
            ALL_Großhandel.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/GROSSHANDEL", FILENAME, "XYZ")
            ' SACHBEARBEITER in the file feeds the control ALL_BEARBEITER; the names do not line
            ' up, so a search by either name alone does not find the other side of this mapping.
            ALL_BEARBEITER.Text = read_xml("/GALRAFEN-BERECHNUNG/ALL/SACHBEARBEITER", FILENAME, "XYZ")

            '----------------------------------------------------'
            'KELLERGESCHOSS

            Try 'Falls der Name nicht ausgelesen werden kann oder kein Projekt angegeben wurde: "Kellergeschoss" eintragen
                ' The stored basement name is compared with the default text Kellergeschoss.
                ' Example: a file holding Kellergeschoss puts the current Text of TAB_KG into
                ' KG_NAME, while a file holding Hobbykeller puts Hobbykeller there. The match is
                ' exact, so a returned value with a trailing space counts as a custom name.
                If read_xml("/GALRAFEN-BERECHNUNG/KG/NAME", FILENAME, "XYZ") = "Kellergeschoss" Then
                    ' For the default name the Text of TAB_KG is used instead of the stored
                    ' string, so the name box shows whatever TAB_KG is labelled at load time.
                    KG_NAME.Text = TAB_KG.Text
                Else
                    ' The same XPath is read a second time instead of reusing the first result;
                    ' both calls get the same path and file, so the value assigned is the one that
                    ' just failed the comparison.
                    KG_NAME.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/NAME", FILENAME, "XYZ")
                End If
            Catch ex As Exception
                ' An exception from either read or from the comparison ends here, so KG_NAME
                ' always receives a value; this guard covers only the name, not the room and total
                ' reads that follow.
                KG_NAME.Text = TAB_KG.Text
            End Try


            'RÄUME
            'Werte Auslesen

            KG_R1_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/VA", FILENAME, "XYZ")
            ' VA values for all twelve rooms are read as one group before the other room fields.
            ' The number in each RAUMn element must match the control's room number; room 2 here
            ' goes from KG/RAUM2/VA to KG_R2_VA.
            KG_R2_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/VA", FILENAME, "XYZ")
            KG_R3_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/VA", FILENAME, "XYZ")
            KG_R4_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/VA", FILENAME, "XYZ")
            KG_R5_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/VA", FILENAME, "XYZ")
            KG_R6_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/VA", FILENAME, "XYZ")
            KG_R7_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/VA", FILENAME, "XYZ")
            ' Twelve rooms per floor is fixed by these lines: a RAUM13 element in a file is never
            ' read, and a file without RAUM8 still gets this call made for it.
            KG_R8_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/VA", FILENAME, "XYZ")
            KG_R9_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/VA", FILENAME, "XYZ")
            KG_R10_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/VA", FILENAME, "XYZ")
            KG_R11_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/VA", FILENAME, "XYZ")
            ' RAUM12 is the last VA read; the per-room blocks below then start again at room 12
            ' and run downward to room 1.
            KG_R12_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/VA", FILENAME, "XYZ")

            ' Rooms are filled from 12 down to 1, each with six fields: NAME, L, B, QM, HK and HR.
            ' Setting Text on a Windows Forms control raises its TextChanged event when the value
            ' differs, so any handler on these controls runs while higher-numbered rooms are
            ' already loaded and lower ones still hold old values.
            KG_R12.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/NAME", FILENAME, "XYZ")
            ' Length and width are copied as text; no number parsing happens here, so a decimal
            ' comma or point stays exactly as it was stored.
            KG_R12_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/L", FILENAME, "XYZ")
            KG_R12_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/B", FILENAME, "XYZ")
            ' The area is read from the file, not computed from L and B. Example: a file storing L
            ' 4, B 3 and QM 11.5 shows 11.5 here, not 12.
            KG_R12_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/QM", FILENAME, "XYZ")
            ' HK and HR are likewise taken as stored, so loading never alters a saved per-room
            ' result.
            KG_R12_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/HK", FILENAME, "XYZ")
            KG_R12_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM12/HR", FILENAME, "XYZ")

            ' Room 11 repeats the six-field pattern of room 12; in every line the number in the
            ' control name and in RAUMn must agree, or values land in a neighbouring room without
            ' any error.
            KG_R11.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/NAME", FILENAME, "XYZ")
            KG_R11_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/L", FILENAME, "XYZ")
            KG_R11_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/B", FILENAME, "XYZ")
            KG_R11_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/QM", FILENAME, "XYZ")
            KG_R11_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/HK", FILENAME, "XYZ")
            KG_R11_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM11/HR", FILENAME, "XYZ")


            KG_R10.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/NAME", FILENAME, "XYZ")
            KG_R10_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/L", FILENAME, "XYZ")
            KG_R10_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/B", FILENAME, "XYZ")
            KG_R10_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/QM", FILENAME, "XYZ")
            KG_R10_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/HK", FILENAME, "XYZ")
            KG_R10_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM10/HR", FILENAME, "XYZ")

            KG_R9.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/NAME", FILENAME, "XYZ")
            KG_R9_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/L", FILENAME, "XYZ")
            KG_R9_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/B", FILENAME, "XYZ")
            KG_R9_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/QM", FILENAME, "XYZ")
            KG_R9_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/HK", FILENAME, "XYZ")
            KG_R9_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM9/HR", FILENAME, "XYZ")

            ' Rooms 8 down to 2 follow the same layout line for line; only the room number
            ' changes, in two places per line.
            KG_R8.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/NAME", FILENAME, "XYZ")
            KG_R8_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/L", FILENAME, "XYZ")
            KG_R8_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/B", FILENAME, "XYZ")
            KG_R8_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/QM", FILENAME, "XYZ")
            KG_R8_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/HK", FILENAME, "XYZ")
            KG_R8_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM8/HR", FILENAME, "XYZ")

            KG_R7.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/NAME", FILENAME, "XYZ")
            KG_R7_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/L", FILENAME, "XYZ")
            KG_R7_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/B", FILENAME, "XYZ")
            KG_R7_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/QM", FILENAME, "XYZ")
            KG_R7_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/HK", FILENAME, "XYZ")
            KG_R7_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM7/HR", FILENAME, "XYZ")

            KG_R6.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/NAME", FILENAME, "XYZ")
            KG_R6_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/L", FILENAME, "XYZ")
            KG_R6_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/B", FILENAME, "XYZ")
            KG_R6_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/QM", FILENAME, "XYZ")
            KG_R6_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/HK", FILENAME, "XYZ")
            KG_R6_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM6/HR", FILENAME, "XYZ")

            KG_R5.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/NAME", FILENAME, "XYZ")
            KG_R5_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/L", FILENAME, "XYZ")
            KG_R5_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/B", FILENAME, "XYZ")
            KG_R5_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/QM", FILENAME, "XYZ")
            KG_R5_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/HK", FILENAME, "XYZ")
            KG_R5_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM5/HR", FILENAME, "XYZ")

            KG_R4.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/NAME", FILENAME, "XYZ")
            KG_R4_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/L", FILENAME, "XYZ")
            KG_R4_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/B", FILENAME, "XYZ")
            KG_R4_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/QM", FILENAME, "XYZ")
            KG_R4_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/HK", FILENAME, "XYZ")
            KG_R4_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM4/HR", FILENAME, "XYZ")

            KG_R3.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/NAME", FILENAME, "XYZ")
            KG_R3_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/L", FILENAME, "XYZ")
            KG_R3_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/B", FILENAME, "XYZ")
            KG_R3_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/QM", FILENAME, "XYZ")
            KG_R3_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/HK", FILENAME, "XYZ")
            KG_R3_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM3/HR", FILENAME, "XYZ")

            KG_R2.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/NAME", FILENAME, "XYZ")
            KG_R2_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/L", FILENAME, "XYZ")
            KG_R2_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/B", FILENAME, "XYZ")
            KG_R2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/QM", FILENAME, "XYZ")
            KG_R2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/HK", FILENAME, "XYZ")
            KG_R2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM2/HR", FILENAME, "XYZ")

            ' Room 1 is read last on each floor, after all VA values, so it is the final room
            ' whose controls change during loading.
            KG_R1.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/NAME", FILENAME, "XYZ")
            KG_R1_L.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/L", FILENAME, "XYZ")
            KG_R1_B.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/B", FILENAME, "XYZ")
            KG_R1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/QM", FILENAME, "XYZ")
            KG_R1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/HK", FILENAME, "XYZ")
            ' After room 1 the memo is read from KG/KG_MEMO/MEMO, a path that repeats the floor
            ' prefix inside the element name, so moving this block to another floor means changing
            ' the prefix in both places.
            KG_R1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/RAUM1/HR", FILENAME, "XYZ")

            'MEMOFELD EINLESEN
            KG_MEMO.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/KG_MEMO/MEMO", FILENAME, "XYZ")

            'SUMMELN EINLESEN
            KG_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/QM", FILENAME, "XYZ")
            ' The floor totals QM, HK and HR come from KG/SUMME as saved; this handler does not
            ' add up the room values, so a file whose rooms and totals disagree shows both exactly
            ' as stored.
            KG_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/HK", FILENAME, "XYZ")
            KG_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/HR", FILENAME, "XYZ")

            ' The materials below are copied from SUMME as saved counts or amounts; nothing here
            ' derives them from the room fields just loaded.
            KG_Klemmverschraubungen.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/KLEMMVERSCHRAUBUNGEN", FILENAME, "XYZ")
            ' DÄMMUNG, FÜHRUNGSBÖGEN and RANDDÄMMSTREIFEN contain umlauts; XML allows them in
            ' element names, and the path must use the same characters, so a file spelling Ä as AE
            ' does not match these reads.
            KG_DÄMMUNG.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/DÄMMUNG", FILENAME, "XYZ")
            KG_Rundprofil.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/RUNDPROFIL", FILENAME, "XYZ")
            KG_Multiset.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/MULTISET", FILENAME, "XYZ")
            KG_TACKERNADELN.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/TACKERNADELN", FILENAME, "XYZ")
            KG_KLEBEBAND.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/KLEBEBAND", FILENAME, "XYZ")
            ' The element is PESTREIFEN although the control is named FUGENSCHUTZPROFIL; this is
            ' the one material whose control and element names differ, so a search by the control
            ' name misses this path.
            KG_FUGENSCHUTZPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/PESTREIFEN", FILENAME, "XYZ")
            KG_FÜHRUNGSBÖGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/FÜHRUNGSBÖGEN", FILENAME, "XYZ")
            KG_Randdämmstreifen.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/RANDDÄMMSTREIFEN", FILENAME, "XYZ")
            KG_ESTRICHEMULSION.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/ESTRICHEMULSION", FILENAME, "XYZ")
            KG_SCHUTZROHR.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/SCHUTZROHR", FILENAME, "XYZ")
            KG_STELLANTRIEBE.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/STELLANTRIEBE", FILENAME, "XYZ")
            KG_THERMOSTAT.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/THERMOSTAT", FILENAME, "XYZ")
            ' KLEMMLEISTE is the last direct SUMME child; the manifold counts that follow sit one
            ' level deeper, under SUMME/VERTEILER.
            KG_KLEMMLEISTE.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/KLEMMLEISTE", FILENAME, "XYZ")

            ' Manifold controls use Arabic sizes while the elements use Roman numerals plus er:
            ' KG_2er reads IIer, KG_9er reads IXer, KG_12er reads XIIer. Adding a size means
            ' adding both a control and its Roman-numbered element.
            KG_2er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/IIer", FILENAME, "XYZ")
            KG_3er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/IIIer", FILENAME, "XYZ")
            KG_4er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/IVer", FILENAME, "XYZ")
            ' KG_5er reads the element Ver, a single V, which is easy to confuse with its
            ' neighbours IVer and VIer.
            KG_5er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/Ver", FILENAME, "XYZ")
            KG_6er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/VIer", FILENAME, "XYZ")
            KG_7er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/VIIer", FILENAME, "XYZ")
            KG_8er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/VIIIer", FILENAME, "XYZ")
            ' IXer and XIer differ only in letter order: IXer feeds the size-9 box, XIer the
            ' size-11 box two lines below.
            KG_9er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/IXer", FILENAME, "XYZ")
            KG_10er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/Xer", FILENAME, "XYZ")
            KG_11er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/XIer", FILENAME, "XYZ")
            KG_12er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/XIIer", FILENAME, "XYZ")

            ' Cabinet elements keep Arabic digits, SCHRANK3er to SCHRANK16er; only the sizes 3, 6,
            ' 9, 11 and 16 are read, so any other cabinet element in a file is ignored.
            KG_SCHRANK3er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/SCHRANK3er", FILENAME, "XYZ")
            KG_SCHRANK6er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/SCHRANK6er", FILENAME, "XYZ")
            KG_SCHRANK9er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/SCHRANK9er", FILENAME, "XYZ")
            KG_SCHRANK11er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/SCHRANK11er", FILENAME, "XYZ")
            ' SCHRANK16er ends the basement block; the ground floor section repeats the same reads
            ' with EG in every control name and path.
            KG_SCHRANK16er.Text = read_xml("/GALRAFEN-BERECHNUNG/KG/SUMME/VERTEILER/SCHRANK16er", FILENAME, "XYZ")

            '----------------------------------------------------'
            'Erdgeschoss

            Try
                ' Same name rule as the basement with Erdgeschoss as the default. Example: stored
                ' Erdgeschoss yields the current Text of TAB_EG, stored Wohnbereich yields
                ' Wohnbereich, and a read that throws also falls back to TAB_EG.
                If read_xml("/GALRAFEN-BERECHNUNG/EG/NAME", FILENAME, "XYZ") = "Erdgeschoss" Then
                    EG_NAME.Text = TAB_EG.Text
                Else
                    EG_NAME.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/NAME", FILENAME, "XYZ")
                End If
            Catch ex As Exception
                ' Fallback to the Text of TAB_EG; as on every floor, this Catch guards only the
                ' name reads.
                EG_NAME.Text = TAB_EG.Text
            End Try


            'RÄUME
            'Werte Auslesen

            EG_R1_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/VA", FILENAME, "XYZ")
            ' Ground floor reads mirror the basement ones path for path; each line differs from
            ' its KG twin only in the floor prefix, which must change in both the control name and
            ' the XPath.
            EG_R2_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/VA", FILENAME, "XYZ")
            EG_R3_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/VA", FILENAME, "XYZ")
            EG_R4_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/VA", FILENAME, "XYZ")
            EG_R5_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/VA", FILENAME, "XYZ")
            EG_R6_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/VA", FILENAME, "XYZ")
            EG_R7_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/VA", FILENAME, "XYZ")
            EG_R8_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/VA", FILENAME, "XYZ")
            EG_R9_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/VA", FILENAME, "XYZ")
            EG_R10_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/VA", FILENAME, "XYZ")
            EG_R11_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/VA", FILENAME, "XYZ")
            EG_R12_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/VA", FILENAME, "XYZ")

            ' Ground floor rooms again run from 12 down to 1 with the six fields NAME, L, B, QM,
            ' HK and HR.
            EG_R12.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/NAME", FILENAME, "XYZ")
            EG_R12_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/L", FILENAME, "XYZ")
            EG_R12_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/B", FILENAME, "XYZ")
            ' Area is the stored value, not L times B, exactly as in the basement.
            EG_R12_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/QM", FILENAME, "XYZ")
            EG_R12_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/HK", FILENAME, "XYZ")
            EG_R12_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM12/HR", FILENAME, "XYZ")

            EG_R11.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/NAME", FILENAME, "XYZ")
            EG_R11_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/L", FILENAME, "XYZ")
            EG_R11_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/B", FILENAME, "XYZ")
            EG_R11_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/QM", FILENAME, "XYZ")
            EG_R11_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/HK", FILENAME, "XYZ")
            EG_R11_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM11/HR", FILENAME, "XYZ")

            EG_R10.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/NAME", FILENAME, "XYZ")
            EG_R10_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/L", FILENAME, "XYZ")
            EG_R10_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/B", FILENAME, "XYZ")
            EG_R10_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/QM", FILENAME, "XYZ")
            EG_R10_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/HK", FILENAME, "XYZ")
            EG_R10_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM10/HR", FILENAME, "XYZ")

            EG_R9.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/NAME", FILENAME, "XYZ")
            EG_R9_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/L", FILENAME, "XYZ")
            EG_R9_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/B", FILENAME, "XYZ")
            EG_R9_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/QM", FILENAME, "XYZ")
            EG_R9_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/HK", FILENAME, "XYZ")
            EG_R9_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM9/HR", FILENAME, "XYZ")

            EG_R8.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/NAME", FILENAME, "XYZ")
            EG_R8_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/L", FILENAME, "XYZ")
            EG_R8_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/B", FILENAME, "XYZ")
            EG_R8_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/QM", FILENAME, "XYZ")
            EG_R8_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/HK", FILENAME, "XYZ")
            EG_R8_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM8/HR", FILENAME, "XYZ")

            EG_R7.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/NAME", FILENAME, "XYZ")
            EG_R7_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/L", FILENAME, "XYZ")
            EG_R7_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/B", FILENAME, "XYZ")
            EG_R7_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/QM", FILENAME, "XYZ")
            EG_R7_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/HK", FILENAME, "XYZ")
            EG_R7_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM7/HR", FILENAME, "XYZ")

            EG_R6.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/NAME", FILENAME, "XYZ")
            EG_R6_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/L", FILENAME, "XYZ")
            EG_R6_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/B", FILENAME, "XYZ")
            EG_R6_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/QM", FILENAME, "XYZ")
            EG_R6_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/HK", FILENAME, "XYZ")
            EG_R6_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM6/HR", FILENAME, "XYZ")

            EG_R5.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/NAME", FILENAME, "XYZ")
            EG_R5_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/L", FILENAME, "XYZ")
            EG_R5_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/B", FILENAME, "XYZ")
            EG_R5_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/QM", FILENAME, "XYZ")
            EG_R5_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/HK", FILENAME, "XYZ")
            EG_R5_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM5/HR", FILENAME, "XYZ")

            EG_R4.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/NAME", FILENAME, "XYZ")
            EG_R4_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/L", FILENAME, "XYZ")
            EG_R4_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/B", FILENAME, "XYZ")
            EG_R4_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/QM", FILENAME, "XYZ")
            EG_R4_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/HK", FILENAME, "XYZ")
            EG_R4_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM4/HR", FILENAME, "XYZ")

            EG_R3.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/NAME", FILENAME, "XYZ")
            EG_R3_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/L", FILENAME, "XYZ")
            EG_R3_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/B", FILENAME, "XYZ")
            EG_R3_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/QM", FILENAME, "XYZ")
            EG_R3_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/HK", FILENAME, "XYZ")
            EG_R3_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM3/HR", FILENAME, "XYZ")

            EG_R2.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/NAME", FILENAME, "XYZ")
            EG_R2_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/L", FILENAME, "XYZ")
            EG_R2_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/B", FILENAME, "XYZ")
            EG_R2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/QM", FILENAME, "XYZ")
            EG_R2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/HK", FILENAME, "XYZ")
            EG_R2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM2/HR", FILENAME, "XYZ")

            ' Room 1 again comes last; the memo read after it uses EG/EG_MEMO/MEMO.
            EG_R1.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/NAME", FILENAME, "XYZ")
            EG_R1_L.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/L", FILENAME, "XYZ")
            EG_R1_B.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/B", FILENAME, "XYZ")
            EG_R1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/QM", FILENAME, "XYZ")
            EG_R1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/HK", FILENAME, "XYZ")
            EG_R1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/RAUM1/HR", FILENAME, "XYZ")

            'MEMOFELD EINLESEN
            EG_MEMO.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/EG_MEMO/MEMO", FILENAME, "XYZ")

            'SUMMELN EINLESEN
            EG_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/QM", FILENAME, "XYZ")
            ' Ground floor totals come straight from EG/SUMME and stay independent of the room
            ' values just loaded.
            EG_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/HK", FILENAME, "XYZ")
            EG_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/HR", FILENAME, "XYZ")

            ' Material element names are the same on every floor, so KLEMMVERSCHRAUBUNGEN here
            ' differs from the basement path only by the floor node above SUMME.
            EG_Klemmverschraubungen.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/KLEMMVERSCHRAUBUNGEN", FILENAME, "XYZ")
            EG_DÄMMUNG.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/DÄMMUNG", FILENAME, "XYZ")
            EG_Rundprofil.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/RUNDPROFIL", FILENAME, "XYZ")
            EG_Multiset.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/MULTISET", FILENAME, "XYZ")
            EG_TACKERNADELN.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/TACKERNADELN", FILENAME, "XYZ")
            EG_KLEBEBAND.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/KLEBEBAND", FILENAME, "XYZ")
            ' PESTREIFEN again feeds the FUGENSCHUTZPROFIL control.
            EG_FUGENSCHUTZPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/PESTREIFEN", FILENAME, "XYZ")
            EG_FÜHRUNGSBÖGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/FÜHRUNGSBÖGEN", FILENAME, "XYZ")
            EG_Randdämmstreifen.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/RANDDÄMMSTREIFEN", FILENAME, "XYZ")
            EG_ESTRICHEMULSION.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/ESTRICHEMULSION", FILENAME, "XYZ")
            EG_SCHUTZROHR.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/SCHUTZROHR", FILENAME, "XYZ")
            EG_STELLANTRIEBE.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/STELLANTRIEBE", FILENAME, "XYZ")
            EG_THERMOSTAT.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/THERMOSTAT", FILENAME, "XYZ")
            EG_KLEMMLEISTE.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/KLEMMLEISTE", FILENAME, "XYZ")

            ' Roman-numbered manifold elements as in the basement: EG_3er reads IIIer and EG_4er
            ' reads IVer.
            EG_2er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/IIer", FILENAME, "XYZ")
            EG_3er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/IIIer", FILENAME, "XYZ")
            EG_4er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/IVer", FILENAME, "XYZ")
            EG_5er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/Ver", FILENAME, "XYZ")
            EG_6er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/VIer", FILENAME, "XYZ")
            EG_7er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/VIIer", FILENAME, "XYZ")
            EG_8er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/VIIIer", FILENAME, "XYZ")
            EG_9er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/IXer", FILENAME, "XYZ")
            EG_10er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/Xer", FILENAME, "XYZ")
            EG_11er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/XIer", FILENAME, "XYZ")
            EG_12er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/XIIer", FILENAME, "XYZ")

            ' Cabinet counts for the ground floor, with the same five Arabic sizes as in the
            ' basement.
            EG_SCHRANK3er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/SCHRANK3er", FILENAME, "XYZ")
            EG_SCHRANK6er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/SCHRANK6er", FILENAME, "XYZ")
            EG_SCHRANK9er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/SCHRANK9er", FILENAME, "XYZ")
            EG_SCHRANK11er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/SCHRANK11er", FILENAME, "XYZ")
            EG_SCHRANK16er.Text = read_xml("/GALRAFEN-BERECHNUNG/EG/SUMME/VERTEILER/SCHRANK16er", FILENAME, "XYZ")

            '----------------------------------------------------'
            'Obergeschoss 1

            Try
                ' The first upper floor's default name is 1. OG with a period and a space; the
                ' match is exact, so a stored 1.OG without the space is kept as a custom name.
                If read_xml("/GALRAFEN-BERECHNUNG/OG1/NAME", FILENAME, "XYZ") = "1. OG" Then
                    OG1_NAME.Text = TAB_OG1.Text
                Else
                    OG1_NAME.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/NAME", FILENAME, "XYZ")
                End If
            Catch ex As Exception
                ' Fallback to the Text of TAB_OG1 when either name read or the comparison throws.
                OG1_NAME.Text = TAB_OG1.Text
            End Try


            'RÄUME
            'Werte Auslesen

            OG1_R1_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/VA", FILENAME, "XYZ")
            ' OG1 is the floor prefix in both control names and XPath nodes; its digit belongs to
            ' the floor, while room numbers follow R and RAUM.
            OG1_R2_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/VA", FILENAME, "XYZ")
            OG1_R3_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/VA", FILENAME, "XYZ")
            OG1_R4_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/VA", FILENAME, "XYZ")
            OG1_R5_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/VA", FILENAME, "XYZ")
            OG1_R6_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/VA", FILENAME, "XYZ")
            OG1_R7_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/VA", FILENAME, "XYZ")
            OG1_R8_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/VA", FILENAME, "XYZ")
            OG1_R9_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/VA", FILENAME, "XYZ")
            OG1_R10_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/VA", FILENAME, "XYZ")
            OG1_R11_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/VA", FILENAME, "XYZ")
            OG1_R12_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/VA", FILENAME, "XYZ")

            ' First upper floor rooms are again filled from 12 down to 1, six fields each.
            OG1_R12.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/NAME", FILENAME, "XYZ")
            OG1_R12_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/L", FILENAME, "XYZ")
            OG1_R12_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/B", FILENAME, "XYZ")
            ' QM is taken as stored, with no recalculation from length and width.
            OG1_R12_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/QM", FILENAME, "XYZ")
            OG1_R12_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/HK", FILENAME, "XYZ")
            OG1_R12_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM12/HR", FILENAME, "XYZ")

            OG1_R11.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/NAME", FILENAME, "XYZ")
            OG1_R11_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/L", FILENAME, "XYZ")
            OG1_R11_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/B", FILENAME, "XYZ")
            OG1_R11_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/QM", FILENAME, "XYZ")
            OG1_R11_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/HK", FILENAME, "XYZ")
            OG1_R11_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM11/HR", FILENAME, "XYZ")

            OG1_R10.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/NAME", FILENAME, "XYZ")
            OG1_R10_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/L", FILENAME, "XYZ")
            OG1_R10_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/B", FILENAME, "XYZ")
            OG1_R10_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/QM", FILENAME, "XYZ")
            OG1_R10_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/HK", FILENAME, "XYZ")
            OG1_R10_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM10/HR", FILENAME, "XYZ")

            OG1_R9.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/NAME", FILENAME, "XYZ")
            OG1_R9_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/L", FILENAME, "XYZ")
            OG1_R9_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/B", FILENAME, "XYZ")
            OG1_R9_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/QM", FILENAME, "XYZ")
            OG1_R9_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/HK", FILENAME, "XYZ")
            OG1_R9_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM9/HR", FILENAME, "XYZ")

            OG1_R8.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/NAME", FILENAME, "XYZ")
            OG1_R8_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/L", FILENAME, "XYZ")
            OG1_R8_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/B", FILENAME, "XYZ")
            OG1_R8_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/QM", FILENAME, "XYZ")
            OG1_R8_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/HK", FILENAME, "XYZ")
            OG1_R8_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM8/HR", FILENAME, "XYZ")


            OG1_R7.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/NAME", FILENAME, "XYZ")
            OG1_R7_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/L", FILENAME, "XYZ")
            OG1_R7_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/B", FILENAME, "XYZ")
            OG1_R7_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/QM", FILENAME, "XYZ")
            OG1_R7_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/HK", FILENAME, "XYZ")
            OG1_R7_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM7/HR", FILENAME, "XYZ")


            OG1_R6.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/NAME", FILENAME, "XYZ")
            OG1_R6_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/L", FILENAME, "XYZ")
            OG1_R6_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/B", FILENAME, "XYZ")
            OG1_R6_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/QM", FILENAME, "XYZ")
            OG1_R6_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/HK", FILENAME, "XYZ")
            OG1_R6_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM6/HR", FILENAME, "XYZ")


            OG1_R5.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/NAME", FILENAME, "XYZ")
            OG1_R5_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/L", FILENAME, "XYZ")
            OG1_R5_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/B", FILENAME, "XYZ")
            OG1_R5_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/QM", FILENAME, "XYZ")
            OG1_R5_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/HK", FILENAME, "XYZ")
            OG1_R5_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM5/HR", FILENAME, "XYZ")

            OG1_R4.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/NAME", FILENAME, "XYZ")
            OG1_R4_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/L", FILENAME, "XYZ")
            OG1_R4_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/B", FILENAME, "XYZ")
            OG1_R4_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/QM", FILENAME, "XYZ")
            OG1_R4_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/HK", FILENAME, "XYZ")
            OG1_R4_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM4/HR", FILENAME, "XYZ")

            OG1_R3.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/NAME", FILENAME, "XYZ")
            OG1_R3_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/L", FILENAME, "XYZ")
            OG1_R3_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/B", FILENAME, "XYZ")
            OG1_R3_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/QM", FILENAME, "XYZ")
            OG1_R3_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/HK", FILENAME, "XYZ")
            OG1_R3_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM3/HR", FILENAME, "XYZ")

            OG1_R2.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/NAME", FILENAME, "XYZ")
            OG1_R2_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/L", FILENAME, "XYZ")
            OG1_R2_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/B", FILENAME, "XYZ")
            OG1_R2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/QM", FILENAME, "XYZ")
            OG1_R2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/HK", FILENAME, "XYZ")
            OG1_R2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM2/HR", FILENAME, "XYZ")

            ' Room 1 comes last here too; the memo read after it uses OG1/OG1_MEMO/MEMO.
            OG1_R1.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/NAME", FILENAME, "XYZ")
            OG1_R1_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/L", FILENAME, "XYZ")
            OG1_R1_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/B", FILENAME, "XYZ")
            OG1_R1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/QM", FILENAME, "XYZ")
            OG1_R1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/HK", FILENAME, "XYZ")
            OG1_R1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/RAUM1/HR", FILENAME, "XYZ")

            'MEMOFELD EINLESEN
            OG1_MEMO.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/OG1_MEMO/MEMO", FILENAME, "XYZ")

            'SUMMELN EINLESEN
            OG1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/QM", FILENAME, "XYZ")
            ' Totals are read from OG1/SUMME as saved, not summed from the rooms.
            OG1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/HK", FILENAME, "XYZ")
            OG1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/HR", FILENAME, "XYZ")

            ' Control names on this floor mix case, such as OG1_Klebeband, OG1_RANDDÄMMSTREIFEN
            ' and OG1_Stellantriebe; Visual Basic resolves identifiers regardless of case, so only
            ' the upper-case element names in the paths must be exact.
            OG1_Klemmverschraubungen.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/KLEMMVERSCHRAUBUNGEN", FILENAME, "XYZ")
            OG1_DÄMMUNG.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/DÄMMUNG", FILENAME, "XYZ")
            OG1_Rundprofil.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/RUNDPROFIL", FILENAME, "XYZ")
            OG1_Multiset.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/MULTISET", FILENAME, "XYZ")
            OG1_TACKERNADELN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/TACKERNADELN", FILENAME, "XYZ")
            OG1_Klebeband.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/KLEBEBAND", FILENAME, "XYZ")
            ' PESTREIFEN feeds OG1_FUGENSCHUTZPROFIL, as on the floors below.
            OG1_FUGENSCHUTZPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/PESTREIFEN", FILENAME, "XYZ")
            OG1_FÜHRUNGSBÖGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/FÜHRUNGSBÖGEN", FILENAME, "XYZ")
            OG1_RANDDÄMMSTREIFEN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/RANDDÄMMSTREIFEN", FILENAME, "XYZ")
            OG1_ESTRICHEMULSION.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/ESTRICHEMULSION", FILENAME, "XYZ")
            OG1_SCHUTZROHR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/SCHUTZROHR", FILENAME, "XYZ")
            OG1_Stellantriebe.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/STELLANTRIEBE", FILENAME, "XYZ")
            OG1_THERMOSTAT.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/THERMOSTAT", FILENAME, "XYZ")
            OG1_KLEMMLEISTE.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/KLEMMLEISTE", FILENAME, "XYZ")

            ' Manifold counts for the first upper floor, with Roman-numbered elements IIer to
            ' XIIer.
            OG1_2er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/IIer", FILENAME, "XYZ")
            OG1_3er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/IIIer", FILENAME, "XYZ")
            OG1_4er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/IVer", FILENAME, "XYZ")
            ' OG1_5er reads Ver, the single-letter Roman five.
            OG1_5er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/Ver", FILENAME, "XYZ")
            OG1_6er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/VIer", FILENAME, "XYZ")
            OG1_7er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/VIIer", FILENAME, "XYZ")
            OG1_8er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/VIIIer", FILENAME, "XYZ")
            OG1_9er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/IXer", FILENAME, "XYZ")
            OG1_10er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/Xer", FILENAME, "XYZ")
            OG1_11er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/XIer", FILENAME, "XYZ")
            OG1_12er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/XIIer", FILENAME, "XYZ")

            ' Cabinet counts for sizes 3, 6, 9, 11 and 16 on the first upper floor.
            OG1_SCHRANK3er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/SCHRANK3er", FILENAME, "XYZ")
            OG1_SCHRANK6er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/SCHRANK6er", FILENAME, "XYZ")
            OG1_SCHRANK9er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/SCHRANK9er", FILENAME, "XYZ")
            OG1_SCHRANK11er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/SCHRANK11er", FILENAME, "XYZ")
            OG1_SCHRANK16er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG1/SUMME/VERTEILER/SCHRANK16er", FILENAME, "XYZ")


            '----------------------------------------------------'
            'Obergeschoss 2

            Try
                ' The second upper floor's default name is 2. OG; a stored value equal to it is
                ' replaced by the Text of TAB_OG2, and any other stored text is shown as is.
                If read_xml("/GALRAFEN-BERECHNUNG/OG2/NAME", FILENAME, "XYZ") = "2. OG" Then
                    OG2_NAME.Text = TAB_OG2.Text
                Else
                    OG2_NAME.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/NAME", FILENAME, "XYZ")
                End If
            Catch ex As Exception
                ' Fallback to the Text of TAB_OG2 when either name read or the comparison throws.
                OG2_NAME.Text = TAB_OG2.Text
            End Try


            'RÄUME
            'Werte Auslesen

            OG2_R1_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/VA", FILENAME, "XYZ")
            ' VA values of all twelve OG2 rooms are read before the room blocks.
            OG2_R2_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/VA", FILENAME, "XYZ")
            OG2_R3_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/VA", FILENAME, "XYZ")
            OG2_R4_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/VA", FILENAME, "XYZ")
            OG2_R5_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/VA", FILENAME, "XYZ")
            OG2_R6_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/VA", FILENAME, "XYZ")
            OG2_R7_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/VA", FILENAME, "XYZ")
            OG2_R8_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/VA", FILENAME, "XYZ")
            OG2_R9_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/VA", FILENAME, "XYZ")
            OG2_R10_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/VA", FILENAME, "XYZ")
            OG2_R11_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/VA", FILENAME, "XYZ")
            OG2_R12_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/VA", FILENAME, "XYZ")

            ' Second upper floor rooms run from 12 down to 1, six fields each.
            OG2_R12.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/NAME", FILENAME, "XYZ")
            OG2_R12_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/L", FILENAME, "XYZ")
            OG2_R12_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/B", FILENAME, "XYZ")
            ' Stored area, not L times B.
            OG2_R12_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/QM", FILENAME, "XYZ")
            OG2_R12_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/HK", FILENAME, "XYZ")
            OG2_R12_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM12/HR", FILENAME, "XYZ")


            OG2_R11.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/NAME", FILENAME, "XYZ")
            OG2_R11_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/L", FILENAME, "XYZ")
            OG2_R11_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/B", FILENAME, "XYZ")
            OG2_R11_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/QM", FILENAME, "XYZ")
            OG2_R11_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/HK", FILENAME, "XYZ")
            OG2_R11_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM11/HR", FILENAME, "XYZ")

            OG2_R10.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/NAME", FILENAME, "XYZ")
            OG2_R10_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/L", FILENAME, "XYZ")
            OG2_R10_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/B", FILENAME, "XYZ")
            OG2_R10_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/QM", FILENAME, "XYZ")
            OG2_R10_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/HK", FILENAME, "XYZ")
            OG2_R10_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM10/HR", FILENAME, "XYZ")

            OG2_R9.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/NAME", FILENAME, "XYZ")
            OG2_R9_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/L", FILENAME, "XYZ")
            OG2_R9_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/B", FILENAME, "XYZ")
            OG2_R9_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/QM", FILENAME, "XYZ")
            OG2_R9_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/HK", FILENAME, "XYZ")
            OG2_R9_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM9/HR", FILENAME, "XYZ")


            OG2_R8.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/NAME", FILENAME, "XYZ")
            OG2_R8_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/L", FILENAME, "XYZ")
            OG2_R8_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/B", FILENAME, "XYZ")
            OG2_R8_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/QM", FILENAME, "XYZ")
            OG2_R8_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/HK", FILENAME, "XYZ")
            OG2_R8_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM8/HR", FILENAME, "XYZ")


            OG2_R7.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/NAME", FILENAME, "XYZ")
            OG2_R7_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/L", FILENAME, "XYZ")
            OG2_R7_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/B", FILENAME, "XYZ")
            OG2_R7_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/QM", FILENAME, "XYZ")
            OG2_R7_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/HK", FILENAME, "XYZ")
            OG2_R7_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM7/HR", FILENAME, "XYZ")


            OG2_R6.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/NAME", FILENAME, "XYZ")
            OG2_R6_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/L", FILENAME, "XYZ")
            OG2_R6_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/B", FILENAME, "XYZ")
            OG2_R6_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/QM", FILENAME, "XYZ")
            OG2_R6_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/HK", FILENAME, "XYZ")
            OG2_R6_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM6/HR", FILENAME, "XYZ")

            OG2_R5.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/NAME", FILENAME, "XYZ")
            OG2_R5_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/L", FILENAME, "XYZ")
            OG2_R5_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/B", FILENAME, "XYZ")
            OG2_R5_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/QM", FILENAME, "XYZ")
            OG2_R5_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/HK", FILENAME, "XYZ")
            OG2_R5_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM5/HR", FILENAME, "XYZ")

            OG2_R4.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/NAME", FILENAME, "XYZ")
            OG2_R4_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/L", FILENAME, "XYZ")
            OG2_R4_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/B", FILENAME, "XYZ")
            OG2_R4_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/QM", FILENAME, "XYZ")
            OG2_R4_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/HK", FILENAME, "XYZ")
            OG2_R4_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM4/HR", FILENAME, "XYZ")

            OG2_R3.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/NAME", FILENAME, "XYZ")
            OG2_R3_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/L", FILENAME, "XYZ")
            OG2_R3_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/B", FILENAME, "XYZ")
            OG2_R3_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/QM", FILENAME, "XYZ")
            OG2_R3_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/HK", FILENAME, "XYZ")
            OG2_R3_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM3/HR", FILENAME, "XYZ")

            OG2_R2.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/NAME", FILENAME, "XYZ")
            OG2_R2_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/L", FILENAME, "XYZ")
            OG2_R2_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/B", FILENAME, "XYZ")
            OG2_R2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/QM", FILENAME, "XYZ")
            OG2_R2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/HK", FILENAME, "XYZ")
            OG2_R2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM2/HR", FILENAME, "XYZ")

            ' Room 1 last; the memo read after it uses OG2/OG2_MEMO/MEMO.
            OG2_R1.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/NAME", FILENAME, "XYZ")
            OG2_R1_L.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/L", FILENAME, "XYZ")
            OG2_R1_B.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/B", FILENAME, "XYZ")
            OG2_R1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/QM", FILENAME, "XYZ")
            OG2_R1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/HK", FILENAME, "XYZ")
            OG2_R1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/RAUM1/HR", FILENAME, "XYZ")

            'MEMOFELD EINLESEN
            OG2_MEMO.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/OG2_MEMO/MEMO", FILENAME, "XYZ")

            'SUMMELN EINLESEN
            OG2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/QM", FILENAME, "XYZ")
            ' Totals for the second upper floor come from OG2/SUMME unchanged.
            OG2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/HK", FILENAME, "XYZ")
            OG2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/HR", FILENAME, "XYZ")

            ' Here the control is OG2_KLEMMVERSCHRAUBUNGEN in capitals, while the basement uses
            ' KG_Klemmverschraubungen; the difference means nothing to the compiler, and the
            ' element name is the same on both floors.
            OG2_KLEMMVERSCHRAUBUNGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/KLEMMVERSCHRAUBUNGEN", FILENAME, "XYZ")
            OG2_DÄMMUNG.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/DÄMMUNG", FILENAME, "XYZ")
            OG2_RUNDPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/RUNDPROFIL", FILENAME, "XYZ")
            OG2_MULTISET.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/MULTISET", FILENAME, "XYZ")
            OG2_TACKERNADELN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/TACKERNADELN", FILENAME, "XYZ")
            OG2_KLEBEBAND.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/KLEBEBAND", FILENAME, "XYZ")
            ' PESTREIFEN feeds OG2_FUGENSCHUTZPROFIL.
            OG2_FUGENSCHUTZPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/PESTREIFEN", FILENAME, "XYZ")
            OG2_FÜHRUNGSBÖGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/FÜHRUNGSBÖGEN", FILENAME, "XYZ")
            OG2_RANDDÄMMSTREIFEN.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/RANDDÄMMSTREIFEN", FILENAME, "XYZ")
            OG2_ESTRICHEMULSION.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/ESTRICHEMULSION", FILENAME, "XYZ")
            OG2_SCHUTZROHR.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/SCHUTZROHR", FILENAME, "XYZ")
            OG2_STELLANTRIEBE.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/STELLANTRIEBE", FILENAME, "XYZ")
            OG2_THERMOSTAT.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/THERMOSTAT", FILENAME, "XYZ")
            OG2_KLEMMLEISTE.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/KLEMMLEISTE", FILENAME, "XYZ")

            ' Manifold counts for the second upper floor.
            OG2_2er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/IIer", FILENAME, "XYZ")
            OG2_3er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/IIIer", FILENAME, "XYZ")
            OG2_4er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/IVer", FILENAME, "XYZ")
            OG2_5er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/Ver", FILENAME, "XYZ")
            OG2_6er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/VIer", FILENAME, "XYZ")
            OG2_7er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/VIIer", FILENAME, "XYZ")
            OG2_8er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/VIIIer", FILENAME, "XYZ")
            OG2_9er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/IXer", FILENAME, "XYZ")
            ' Xer is size 10; XIer and XIIer follow for sizes 11 and 12.
            OG2_10er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/Xer", FILENAME, "XYZ")
            OG2_11er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/XIer", FILENAME, "XYZ")
            OG2_12er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/XIIer", FILENAME, "XYZ")

            ' Cabinet controls here are written OG2_Schrank3er and so on, yet the elements stay
            ' SCHRANK3er in capitals; the path spelling is what has to match the file.
            OG2_Schrank3er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/SCHRANK3er", FILENAME, "XYZ")
            OG2_Schrank6er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/SCHRANK6er", FILENAME, "XYZ")
            OG2_Schrank9er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/SCHRANK9er", FILENAME, "XYZ")
            OG2_Schrank11er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/SCHRANK11er", FILENAME, "XYZ")
            OG2_Schrank16er.Text = read_xml("/GALRAFEN-BERECHNUNG/OG2/SUMME/VERTEILER/SCHRANK16er", FILENAME, "XYZ")

            '----------------------------------------------------'
            'Dachgeschoss

            Try
                ' The attic default is just DG, so a stored DG becomes the Text of TAB_DG, while
                ' any longer stored name, such as Dachstudio, is shown unchanged.
                If read_xml("/GALRAFEN-BERECHNUNG/DG/NAME", FILENAME, "XYZ") = "DG" Then
                    DG_NAME.Text = TAB_DG.Text
                Else
                    DG_NAME.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/NAME", FILENAME, "XYZ")
                End If
            Catch ex As Exception
                ' Fallback to the Text of TAB_DG when either name read or the comparison throws.
                DG_NAME.Text = TAB_DG.Text
            End Try


            'RÄUME
            'Werte Auslesen

            DG_R1_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/VA", FILENAME, "XYZ")
            ' VA values of all twelve attic rooms are read first.
            DG_R2_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/VA", FILENAME, "XYZ")
            DG_R3_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/VA", FILENAME, "XYZ")
            DG_R4_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/VA", FILENAME, "XYZ")
            DG_R5_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/VA", FILENAME, "XYZ")
            DG_R6_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/VA", FILENAME, "XYZ")
            DG_R7_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/VA", FILENAME, "XYZ")
            DG_R8_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/VA", FILENAME, "XYZ")
            DG_R9_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/VA", FILENAME, "XYZ")
            DG_R10_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/VA", FILENAME, "XYZ")
            DG_R11_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/VA", FILENAME, "XYZ")
            DG_R12_VA.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/VA", FILENAME, "XYZ")

            ' Attic rooms run from 12 down to 1, six fields each.
            DG_R12.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/NAME", FILENAME, "XYZ")
            DG_R12_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/L", FILENAME, "XYZ")
            DG_R12_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/B", FILENAME, "XYZ")
            ' Stored area, not L times B.
            DG_R12_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/QM", FILENAME, "XYZ")
            DG_R12_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/HK", FILENAME, "XYZ")
            DG_R12_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM12/HR", FILENAME, "XYZ")

            DG_R11.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/NAME", FILENAME, "XYZ")
            DG_R11_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/L", FILENAME, "XYZ")
            DG_R11_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/B", FILENAME, "XYZ")
            DG_R11_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/QM", FILENAME, "XYZ")
            DG_R11_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/HK", FILENAME, "XYZ")
            DG_R11_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM11/HR", FILENAME, "XYZ")

            DG_R10.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/NAME", FILENAME, "XYZ")
            DG_R10_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/L", FILENAME, "XYZ")
            DG_R10_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/B", FILENAME, "XYZ")
            DG_R10_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/QM", FILENAME, "XYZ")
            DG_R10_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/HK", FILENAME, "XYZ")
            DG_R10_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM10/HR", FILENAME, "XYZ")

            DG_R9.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/NAME", FILENAME, "XYZ")
            DG_R9_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/L", FILENAME, "XYZ")
            DG_R9_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/B", FILENAME, "XYZ")
            DG_R9_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/QM", FILENAME, "XYZ")
            DG_R9_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/HK", FILENAME, "XYZ")
            DG_R9_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM9/HR", FILENAME, "XYZ")

            DG_R8.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/NAME", FILENAME, "XYZ")
            DG_R8_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/L", FILENAME, "XYZ")
            DG_R8_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/B", FILENAME, "XYZ")
            DG_R8_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/QM", FILENAME, "XYZ")
            DG_R8_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/HK", FILENAME, "XYZ")
            DG_R8_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM8/HR", FILENAME, "XYZ")


            DG_R7.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/NAME", FILENAME, "XYZ")
            DG_R7_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/L", FILENAME, "XYZ")
            DG_R7_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/B", FILENAME, "XYZ")
            DG_R7_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/QM", FILENAME, "XYZ")
            DG_R7_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/HK", FILENAME, "XYZ")
            DG_R7_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM7/HR", FILENAME, "XYZ")


            DG_R6.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/NAME", FILENAME, "XYZ")
            DG_R6_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/L", FILENAME, "XYZ")
            DG_R6_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/B", FILENAME, "XYZ")
            DG_R6_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/QM", FILENAME, "XYZ")
            DG_R6_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/HK", FILENAME, "XYZ")
            DG_R6_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM6/HR", FILENAME, "XYZ")


            DG_R5.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/NAME", FILENAME, "XYZ")
            DG_R5_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/L", FILENAME, "XYZ")
            DG_R5_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/B", FILENAME, "XYZ")
            DG_R5_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/QM", FILENAME, "XYZ")
            DG_R5_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/HK", FILENAME, "XYZ")
            DG_R5_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM5/HR", FILENAME, "XYZ")


            DG_R4.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/NAME", FILENAME, "XYZ")
            DG_R4_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/L", FILENAME, "XYZ")
            DG_R4_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/B", FILENAME, "XYZ")
            DG_R4_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/QM", FILENAME, "XYZ")
            DG_R4_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/HK", FILENAME, "XYZ")
            DG_R4_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM4/HR", FILENAME, "XYZ")

            DG_R3.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/NAME", FILENAME, "XYZ")
            DG_R3_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/L", FILENAME, "XYZ")
            DG_R3_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/B", FILENAME, "XYZ")
            DG_R3_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/QM", FILENAME, "XYZ")
            DG_R3_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/HK", FILENAME, "XYZ")
            DG_R3_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM3/HR", FILENAME, "XYZ")


            DG_R2.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/NAME", FILENAME, "XYZ")
            DG_R2_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/L", FILENAME, "XYZ")
            DG_R2_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/B", FILENAME, "XYZ")
            DG_R2_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/QM", FILENAME, "XYZ")
            DG_R2_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/HK", FILENAME, "XYZ")
            DG_R2_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM2/HR", FILENAME, "XYZ")

            ' Room 1 last; the memo read after it uses DG/DG_MEMO/MEMO.
            DG_R1.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/NAME", FILENAME, "XYZ")
            DG_R1_L.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/L", FILENAME, "XYZ")
            DG_R1_B.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/B", FILENAME, "XYZ")
            DG_R1_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/QM", FILENAME, "XYZ")
            DG_R1_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/HK", FILENAME, "XYZ")
            DG_R1_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/RAUM1/HR", FILENAME, "XYZ")

            'MEMOFELD EINLESEN
            DG_MEMO.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/DG_MEMO/MEMO", FILENAME, "XYZ")

            'SUMMELN EINLESEN
            DG_QM.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/QM", FILENAME, "XYZ")
            ' Attic totals come from DG/SUMME as saved.
            DG_HK.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/HK", FILENAME, "XYZ")
            DG_HR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/HR", FILENAME, "XYZ")

            ' DG material controls are written in capitals, like those of OG2; the element names
            ' match the other floors.
            DG_KLEMMVERSCHRAUBUNGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/KLEMMVERSCHRAUBUNGEN", FILENAME, "XYZ")
            DG_DÄMMUNG.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/DÄMMUNG", FILENAME, "XYZ")
            DG_RUNDPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/RUNDPROFIL", FILENAME, "XYZ")
            DG_MULTISET.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/MULTISET", FILENAME, "XYZ")
            DG_TACKERNADELN.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/TACKERNADELN", FILENAME, "XYZ")
            DG_KLEBEBAND.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/KLEBEBAND", FILENAME, "XYZ")
            ' PESTREIFEN feeds DG_FUGENSCHUTZPROFIL.
            DG_FUGENSCHUTZPROFIL.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/PESTREIFEN", FILENAME, "XYZ")
            DG_FÜHRUNGSBÖGEN.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/FÜHRUNGSBÖGEN", FILENAME, "XYZ")
            DG_RANDDÄMMSTREIFEN.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/RANDDÄMMSTREIFEN", FILENAME, "XYZ")
            DG_ESTRICHEMULSION.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/ESTRICHEMULSION", FILENAME, "XYZ")
            DG_SCHUTZROHR.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/SCHUTZROHR", FILENAME, "XYZ")
            DG_STELLANTRIEBE.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/STELLANTRIEBE", FILENAME, "XYZ")
            DG_THERMOSTAT.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/THERMOSTAT", FILENAME, "XYZ")
            DG_KLEMMLEISTE.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/KLEMMLEISTE", FILENAME, "XYZ")

            ' Manifold counts for the attic, Roman-numbered as on every floor.
            DG_2er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/IIer", FILENAME, "XYZ")
            DG_3er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/IIIer", FILENAME, "XYZ")
            DG_4er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/IVer", FILENAME, "XYZ")
            DG_5er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/Ver", FILENAME, "XYZ")
            DG_6er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/VIer", FILENAME, "XYZ")
            DG_7er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/VIIer", FILENAME, "XYZ")
            DG_8er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/VIIIer", FILENAME, "XYZ")
            DG_9er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/IXer", FILENAME, "XYZ")
            DG_10er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/Xer", FILENAME, "XYZ")
            DG_11er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/XIer", FILENAME, "XYZ")
            DG_12er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/XIIer", FILENAME, "XYZ")

            ' Cabinet controls written DG_Schrank3er and so on read the upper-case SCHRANK
            ' elements.
            DG_Schrank3er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/SCHRANK3er", FILENAME, "XYZ")
            DG_Schrank6er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/SCHRANK6er", FILENAME, "XYZ")
            DG_Schrank9er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/SCHRANK9er", FILENAME, "XYZ")
            DG_Schrank11er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/SCHRANK11er", FILENAME, "XYZ")
            ' The attic's SCHRANK16er is the final read; the handler then ends without any
            ' calculation, save or redraw step, so the form shows the loaded text exactly as read.
            DG_Schrank16er.Text = read_xml("/GALRAFEN-BERECHNUNG/DG/SUMME/VERTEILER/SCHRANK16er", FILENAME, "XYZ")

        End If

    End Sub
#End Region

End Class
