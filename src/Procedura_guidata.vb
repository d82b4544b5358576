Imports Controlli
Imports System.Math
Imports System.Threading
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Friend WithEvents labelSwitchAddr3 As Label
    ''' <summary>
    ''' Being declared WithEvents, any Handles clause in this partial class that names these
    ''' controls is wired automatically, and assigning a different control to one of these fields
    ''' moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents labelSwitchAddr2 As Label
    Friend WithEvents DratefenGroupBox2 As DratefenGroupBox
    Friend WithEvents DratefenGroupBox3 As DratefenGroupBox
    Friend WithEvents picSwitchAnalogSuccessivi4 As PictureBox
    Friend WithEvents picSwitchAnalogSuccessivi5 As PictureBox
    Friend WithEvents picSwitchAnalogSuccessivi1 As PictureBox
    Friend WithEvents Label118 As Label
    Friend WithEvents picSwitchAnalogSuccessivi2 As PictureBox
    Friend WithEvents Label120 As Label
    Friend WithEvents picSwitchAnalogSuccessivi3 As PictureBox
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents picSwitchAnalogSuccessivi6 As PictureBox
    Friend WithEvents Label126 As Label
    Friend WithEvents picSwitchAnalogSuccessivi7 As PictureBox
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents picSwitchAnalogSuccessivi8 As PictureBox
    Friend WithEvents DratefenGroupBox4 As DratefenGroupBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents Label132 As Label
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents Label134 As Label
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents Label135 As Label
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents Label140 As Label
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents Label141 As Label
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents Label142 As Label
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents Label143 As Label
    Friend WithEvents Label144 As Label
    Friend WithEvents Label145 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents ComboBoxSpeed As ComboBox
    Friend WithEvents Label130 As Label
    ''' <summary>
    ''' Setting this bar's Value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so any value written here must be kept within those bounds
    ''' first.
    ''' </summary>
    Friend WithEvents pBar1 As ProgressBar
    Friend WithEvents Label131 As Label
    Friend WithEvents Label_versione As Label

    ''' <summary>
    ''' These fields belong to each form instance and start at their defaults until assigned:
    ''' Nothing for the String, 0 for the Int32 and False for the Boolean.
    ''' </summary>
    Private cult As String
    Private mode As Int32
    Private flag_test_configurazione As Boolean
    ''' <summary>
    ''' Unlike the other fields, this one is Public, so code outside the form can set it.
    ''' </summary>
    Public inifile As String

    ''' <summary>
    ''' Declared without bounds, this array stays Nothing until assigned, so reading its Length or
    ''' indexing it before that throws NullReferenceException.
    ''' </summary>
    Private ricautComs() As String
    ''' <summary>
    ''' Each of these Integer fields reads 0 until it is assigned.
    ''' </summary>
    Private ricautIndCom As Integer
    Private ricautBaud As Integer
    Private ricautParity As Integer
    Private ricautAddr As Integer


    Private fw As Integer
End Class
