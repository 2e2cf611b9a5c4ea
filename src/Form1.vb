' Declares a Windows Forms window whose fields hold its controls and its private state. The
' controls are numbered sets of labels, option check boxes, buttons, a timer and a vertical scroll
' bar. The state is integer, decimal, string and array values that the form's other code works on.
' The constructor builds every control through InitializeComponent and then seeds the random
' number generator. Dispose releases the designer's component container and then always hands off
' to the base form's Dispose.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods bind to their events through Handles clauses.
    ''' Each of these fields stays Nothing until InitializeComponent assigns it, so no code may
    ''' touch them before that call.
    ''' </summary>
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    ''' <summary>
    ''' Each of the lbl, lblQuestion, lbltwo and lblx sets has 18 numbered labels, numbered 1 to 18,
    ''' though the declarations are not listed in numeric order.
    ''' </summary>
    Friend WithEvents lblQuestion1 As System.Windows.Forms.Label
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents lbl03 As System.Windows.Forms.Label
    Friend WithEvents lbl04 As System.Windows.Forms.Label
    Friend WithEvents lbl05 As System.Windows.Forms.Label
    Friend WithEvents lbl06 As System.Windows.Forms.Label
    Friend WithEvents lbl07 As System.Windows.Forms.Label
    Friend WithEvents lbl08 As System.Windows.Forms.Label
    Friend WithEvents lbl09 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents btnShowAnswers As System.Windows.Forms.Button
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents lbltwo1 As System.Windows.Forms.Label
    Friend WithEvents lbltwo2 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion2 As System.Windows.Forms.Label
    Friend WithEvents lbltwo3 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion3 As System.Windows.Forms.Label
    Friend WithEvents lbltwo4 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion4 As System.Windows.Forms.Label
    Friend WithEvents lbltwo5 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion5 As System.Windows.Forms.Label
    Friend WithEvents lbltwo6 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion6 As System.Windows.Forms.Label
    Friend WithEvents lbltwo7 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion7 As System.Windows.Forms.Label
    Friend WithEvents lbltwo8 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion8 As System.Windows.Forms.Label
    Friend WithEvents lbltwo9 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion9 As System.Windows.Forms.Label
    Friend WithEvents lbltwo18 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion18 As System.Windows.Forms.Label
    Friend WithEvents lbltwo17 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion17 As System.Windows.Forms.Label
    Friend WithEvents lbltwo16 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion16 As System.Windows.Forms.Label
    Friend WithEvents lbltwo15 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion15 As System.Windows.Forms.Label
    Friend WithEvents lbltwo14 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion14 As System.Windows.Forms.Label
    Friend WithEvents lbltwo13 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion13 As System.Windows.Forms.Label
    Friend WithEvents lbltwo12 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion12 As System.Windows.Forms.Label
    Friend WithEvents lbltwo11 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion11 As System.Windows.Forms.Label
    Friend WithEvents lbltwo10 As System.Windows.Forms.Label
    Friend WithEvents lblQuestion10 As System.Windows.Forms.Label
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents lblsquared1 As System.Windows.Forms.Label
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents lblsquared2 As System.Windows.Forms.Label
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents lblcubed As System.Windows.Forms.Label
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' From here on, controls are declared with short type names such as Timer and Label, which
    ''' resolve because System.Windows.Forms is imported for the project.
    ''' </summary>
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lblTime As Label
    Friend WithEvents ScrTime As VScrollBar
    Friend WithEvents chkAuto As CheckBox
    Friend WithEvents lblsquared3 As Label
    Friend WithEvents chkEquations As CheckBox
    Friend WithEvents chkSubstitute As CheckBox
    Friend WithEvents chkAllowNegative As CheckBox
    Friend WithEvents lblx1 As Label
    Friend WithEvents lblx3 As Label
    Friend WithEvents lblx13 As Label
    Friend WithEvents lblx12 As Label
    Friend WithEvents lblx11 As Label
    Friend WithEvents lblx10 As Label
    Friend WithEvents lblx9 As Label
    Friend WithEvents lblx8 As Label
    Friend WithEvents lblx7 As Label
    Friend WithEvents lblx6 As Label
    Friend WithEvents lblx5 As Label
    Friend WithEvents lblx4 As Label
    Friend WithEvents lblx16 As Label
    Friend WithEvents lblx17 As Label
    Friend WithEvents lblx18 As Label
    Friend WithEvents lblx15 As Label
    Friend WithEvents lblx14 As Label
    Friend WithEvents lblx2 As Label
    Friend WithEvents lblSquared4 As Label
    Friend WithEvents chkPercentage As CheckBox

    Private FormNumber As Decimal
    Private A, B, C, D As Integer
    Private w, x, y As Decimal
    Private Topic As Integer
    Private Success As Integer
    Private MinSize As Integer
    ''' <summary>
    ''' With no As clause, each of the 19 elements (indexes 0 to 18) is typed Object, so whatever is
    ''' stored keeps its own runtime type and operations on it are late bound.
    ''' </summary>
    Private Called(18)
    ''' <summary>
    ''' Has the same 0 to 18 bounds as Called.
    ''' </summary>
    Private Ans(18) ' Answers
    Private count As Integer
    Private Question As String
    Private XValue As String
    Private NumberOfTries As Integer
    Private ShowPower As Integer
    Private PositiveOrNegative As Integer
    Private Answer As Integer
    Private CurrentSize As Single
    Private PercentageFontChange As Integer

    ''' <summary>
    ''' InitializeComponent has to run before Randomize or any other use of the controls, because it
    ''' creates, sizes and places every control field.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Seeds Rnd from the clock, so each run calls its answers in another order.
        Randomize()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form releases its own window and resources even if
        ' disposing the container throws an exception.
        Try
            ' When disposing is False the call comes from finalization, so managed objects such as
            ' the container are left alone. The components field is Nothing if the designer never
            ' created a container, and the check skips that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
