' Declares the controls and two plain fields of a Windows Forms summary form, with no logic of its
' own. Most controls are text boxes laid out as a grid: five size columns (3er, 6er, 9er, 11er,
' 16er) repeat under each of the prefixes KG, EG, OG1, OG2 and DG, and one SUM_SCHRANK row repeats
' them again. A few further SUM_ and SUMME_ boxes, labels and one button complete the
' declarations.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FRM_Zusammenfassung
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events, and assigning a
    ''' new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents SUM_2er As System.Windows.Forms.TextBox
    Friend WithEvents SUM_Randdämmstreifen As System.Windows.Forms.TextBox
    Friend WithEvents SUM_FÜHRUNGSBÖGEN As System.Windows.Forms.TextBox
    Friend WithEvents SUM_SCHUTZROHR As System.Windows.Forms.TextBox
    Friend WithEvents SUM_FUGENSCHUTZPROFIL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SUMME_DÄMMUNG As System.Windows.Forms.TextBox
    Friend WithEvents SUM_HR As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' These five boxes follow the same 16er-to-3er order as each prefixed row below, so a new size
    ''' column has to be added to the SUM_SCHRANK row and to every prefixed row.
    ''' </summary>
    Friend WithEvents SUM_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents SUM_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents SUM_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents SUM_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents SUM_SCHRANK3er As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each of the five prefixes gets exactly one box per size, 25 boxes in all.
    ''' </summary>
    Friend WithEvents DG_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents DG_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents DG_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents DG_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents DG_SCHRANK3er As System.Windows.Forms.TextBox
    Friend WithEvents OG2_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents OG2_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents OG2_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents OG2_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents OG2_SCHRANK3er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents OG1_SCHRANK3er As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents EG_SCHRANK3er As System.Windows.Forms.TextBox
    Friend WithEvents KG_SCHRANK16er As System.Windows.Forms.TextBox
    Friend WithEvents KG_SCHRANK11er As System.Windows.Forms.TextBox
    Friend WithEvents KG_SCHRANK9er As System.Windows.Forms.TextBox
    Friend WithEvents KG_SCHRANK6er As System.Windows.Forms.TextBox
    Friend WithEvents KG_SCHRANK3er As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this field Private, and it holds Nothing until something assigns
    ''' it.
    ''' </summary>
    Dim bm As Bitmap
    ''' <summary>
    ''' Shared gives all instances of this form a single value, readable without an instance, which
    ''' starts at 0.
    ''' </summary>
    Public Shared SUM_VERT As Integer

End Class
