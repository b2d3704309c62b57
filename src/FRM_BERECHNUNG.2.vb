' Part of the FRM_BERECHNUNG form, holding paths to XML files in the application folder and the
' constructor that builds the form's controls.
Imports System.Math
Imports System.Net.Mail
Imports System.Security.Permissions
Imports System.Xml
Imports System.Deployment.Application

Imports MiveLix.FEHLER
Imports MiveLix.FOR_MIR
Imports MiveLix.SQL_COMMAND

Imports MiveLix.GL_User

Partial Public Class FRM_BERECHNUNG
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolved from the executable's folder, not the working directory, when each form instance is
    ''' created.
    ''' </summary>
    Dim Translationfile As String = Application.StartupPath & "\TRANSLATION_CALC.xml"
    Dim Matmatchfile As String = Application.StartupPath & "\MATMATCH.xml"
    Dim XML_PRICE As String = Application.StartupPath & "\PRICE.xml"

    Dim exp_Mat As String = Application.StartupPath & "\EXP_MAT.xml"

    ''' <summary>
    ''' By the time InitializeComponent builds the designer controls, the path fields above are
    ''' already set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
