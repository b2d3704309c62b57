Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    'Globale Variablen
    Dim intProgress As Integer

    ''' <summary>
    ''' These six are Public Shared, so there is one copy per process. Any code can reach them as
    ''' FRM_BERECHNUNG.QM_VA100 without a form instance. Opening a second form does not reset them,
    ''' and a second instance overwrites the first's values.
    ''' </summary>
    Public Shared QM_VA100 As Integer
    ''' <summary>
    ''' There is exactly one counter for each suffix 100, 125, 150, 200, 250 and 300. A further
    ''' variant needs a further field here, and every place that picks one of these must cover the
    ''' new one too.
    ''' </summary>
    Public Shared QM_VA125 As Integer
    ''' <summary>
    ''' Integer holds whole numbers only, so a fractional quantity loses its fraction when it is
    ''' stored here. Integer tops out at 2,147,483,647.
    ''' </summary>
    Public Shared QM_VA150 As Integer
    ''' <summary>
    ''' As an Integer, this field and the ones around it start at 0, not Nothing. A read before any
    ''' assignment therefore gives 0 and cannot be told apart from a real count of zero.
    ''' </summary>
    Public Shared QM_VA200 As Integer
    ''' <summary>
    ''' Visual Basic checks integer arithmetic for overflow by default. Unless the project turns
    ''' those checks off, a sum of these fields above the Integer limit throws OverflowException
    ''' instead of wrapping round to a negative number.
    ''' </summary>
    Public Shared QM_VA250 As Integer
    ''' <summary>
    ''' Shared fields are not tied to the lifetime of any form. Closing or disposing the form leaves
    ''' the last value in place for whatever runs next in the process.
    ''' </summary>
    Public Shared QM_VA300 As Integer

    ''' <summary>
    ''' Also Public Shared, so one value is seen by every instance and the last assignment wins. It
    ''' is Nothing until something sets it.
    ''' </summary>
    Public Shared SYSTEM_MESSAGE As String

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field is compiled as a property. Assigning a different control to it moves
    ''' the handlers wired through Handles clauses from the old control to the new one. Until a
    ''' control is assigned, the field is Nothing, and reading its Text then throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents TextBox72 As TextBox
    ''' <summary>
    ''' The order of these field declarations, with labels mixed among the text boxes, has no effect
    ''' at run time. Position and tab order come from control properties, and z-order comes from the
    ''' order in which controls are added to their container.
    ''' </summary>
    Friend WithEvents Label67 As Label
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents Label68 As Label
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents Label69 As Label
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents TextBox84 As TextBox
    ''' <summary>
    ''' With the default DropDown style the user can type into a ComboBox, so its Text and
    ''' SelectedItem can differ. Code reading these boxes must choose which one to rely on. When
    ''' nothing is chosen, SelectedItem is Nothing and SelectedIndex is -1.
    ''' </summary>
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Label72 As Label
    Friend WithEvents ComboBox16 As ComboBox
    Friend WithEvents Label73 As Label
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents Label76 As Label
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents Label77 As Label
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents Label78 As Label
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents Label79 As Label
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents Label80 As Label
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents Label81 As Label
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents Label82 As Label
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents Label83 As Label
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents Label86 As Label
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents Label87 As Label
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents Label88 As Label
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents Label89 As Label
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label92 As Label
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents Label93 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents Label96 As Label
    Friend WithEvents Label97 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label99 As Label
    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls through a form instance, for
    ''' example as instance.TextBox102, while code in other assemblies cannot see them.
    ''' </summary>
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents TextBox113 As TextBox
    Friend WithEvents TextBox114 As TextBox
    Friend WithEvents TextBox115 As TextBox
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox118 As TextBox
    Friend WithEvents TextBox119 As TextBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox121 As TextBox
    Friend WithEvents TextBox122 As TextBox
    Friend WithEvents TextBox123 As TextBox
    Friend WithEvents TextBox124 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox126 As TextBox
    Friend WithEvents TextBox127 As TextBox
    Friend WithEvents TextBox128 As TextBox
    Friend WithEvents TextBox129 As TextBox
    Friend WithEvents TextBox130 As TextBox
    Friend WithEvents TextBox131 As TextBox
    Friend WithEvents TextBox132 As TextBox
    Friend WithEvents TextBox133 As TextBox
    Friend WithEvents TextBox134 As TextBox
    Friend WithEvents TextBox135 As TextBox
    Friend WithEvents TextBox136 As TextBox
    Friend WithEvents TextBox137 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox141 As TextBox
    Friend WithEvents TextBox142 As TextBox
    ''' <summary>
    ''' The OG1_ controls are grouped by a shared prefix and a row marker R1 to R4, and the names
    ''' are the only link between them visible here. Renaming one means updating every reference to
    ''' that name, including any Handles clause.
    ''' </summary>
    Friend WithEvents OG1_R4_HR As TextBox
    Friend WithEvents OG1_R2_HR As TextBox
    Friend WithEvents OG1_R1_HR As TextBox
    ''' <summary>
    ''' SelectedIndexChanged fires when code sets SelectedIndex or SelectedItem as well as when the
    ''' user picks an entry. Handlers on these boxes must therefore cope with changes made from
    ''' code.
    ''' </summary>
    Friend WithEvents OG1_R3_VA As ComboBox
    Friend WithEvents OG1_R2_VA As ComboBox
    Friend WithEvents Label249 As Label
    Friend WithEvents OG1_R1_VA As ComboBox
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    ''' <summary>
    ''' TextBox.Text is a String. CInt or Integer.Parse throws on empty or non-numeric text, while
    ''' Val returns 0 for it. The conversion used therefore decides whether a blank box such as this
    ''' one stops a calculation or counts as zero.
    ''' </summary>
    Friend WithEvents OG1_11er As TextBox
    Friend WithEvents Label252 As Label
    Friend WithEvents OG1_10er As TextBox
    Friend WithEvents Label253 As Label
    Friend WithEvents OG1_9er As TextBox
    Friend WithEvents Label254 As Label
    Friend WithEvents OG1_8er As TextBox
    Friend WithEvents Label255 As Label
    Friend WithEvents OG1_7er As TextBox
    Friend WithEvents Label256 As Label
    Friend WithEvents OG1_6er As TextBox
    Friend WithEvents Label257 As Label
    Friend WithEvents OG1_5er As TextBox
    Friend WithEvents Label258 As Label
    Friend WithEvents OG1_4er As TextBox
    Friend WithEvents Label259 As Label
    Friend WithEvents OG1_3er As TextBox
    Friend WithEvents Label260 As Label
    Friend WithEvents OG1_2er As TextBox
    Friend WithEvents Label261 As Label
    Friend WithEvents Label262 As Label
    ''' <summary>
    ''' Visual Basic allows umlauts in identifiers. The source file must be saved in an encoding
    ''' that keeps those characters, or these names stop matching the code that refers to them.
    ''' </summary>
    Friend WithEvents OG1_RANDDÄMMSTREIFEN As TextBox
    Friend WithEvents Label263 As Label
    Friend WithEvents OG1_FÜHRUNGSBÖGEN As TextBox
    Friend WithEvents Label264 As Label
    Friend WithEvents OG1_SCHUTZROHR As TextBox
    Friend WithEvents Label265 As Label
    Friend WithEvents OG1_FUGENSCHUTZPROFIL As TextBox
    Friend WithEvents Label266 As Label
    Friend WithEvents Label267 As Label
    Friend WithEvents Label268 As Label
    Friend WithEvents OG1_DÄMMUNG As TextBox
    Friend WithEvents Label269 As Label
    Friend WithEvents Label270 As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents Label272 As Label
    Friend WithEvents Label273 As Label
    Friend WithEvents Label274 As Label
    Friend WithEvents Label275 As Label
    ''' <summary>
    ''' These three fields repeat the suffixes of the per-row fields without a row marker. As text
    ''' boxes they accept typed input unless ReadOnly or Enabled is changed, so the user can
    ''' overwrite a value written into them before it is read back.
    ''' </summary>
    Friend WithEvents OG1_HR As TextBox
    Friend WithEvents OG1_HK As TextBox
    Friend WithEvents OG1_QM As TextBox
    Friend WithEvents OG1_R3_HK As TextBox
    Friend WithEvents OG1_R4_HK As TextBox
    Friend WithEvents OG1_R2_HK As TextBox
    Friend WithEvents OG1_R1_HK As TextBox
    ''' <summary>
    ''' Setting Text from code raises TextChanged just as typing does. A handler that writes into
    ''' another box can therefore start a chain of further handlers, and two boxes that update each
    ''' other can keep triggering one another.
    ''' </summary>
    Friend WithEvents OG1_R3_QM As TextBox
    Friend WithEvents OG1_R4_QM As TextBox
    Friend WithEvents OG1_R2_QM As TextBox

#Region "Variablendeklaration"



#End Region

End Class
