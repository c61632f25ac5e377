' Holds the main window's working state and sets it up: strings for a load path, a file name, a
' directory, four gun values and four version strings, plus groups of flags and integer or double
' values for settings. Thirteen settings keep a changed flag with a default and a new value that
' start equal, while others keep a changed flag alone. Every changed flag starts False. The
' constructor builds the controls and then attaches change and focus handlers to four check boxes
' and four text boxes, and Dispose releases the component container before the base form cleans
' up.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Linq
Imports System.Math


#Disable Warning BC42016 ' Conversion from 'Decimal' to 'Integer' may lose precision.
#Disable Warning BC42016 ' Conversion from 'Double' to 'Integer' may lose precision.
#Disable Warning BC42016 ' Conversion from 'String' to 'Integer' may lose precision.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container that Dispose frees, but only when disposing is True and the container is not
    ''' Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "variables"

    ' string variables 

    Private LoadPath As String = ""
    Private NORFileName As String = ""
    Private DirName As String = ""

    ''' <summary>
    ''' The four gun values are kept as text, each starting as an empty string.
    ''' </summary>
    Private GunValue1 As String = ""
    Private GunValue2 As String = ""
    Private GunValue3 As String = ""
    Private GunValue4 As String = ""

    ''' <summary>
    ''' The application and bootloader versions, and the matching pair with the ST prefix, are
    ''' separate strings that all start empty.
    ''' </summary>
    Private SoftwareVersion As String = ""
    Private BootloaderVersion As String = ""
    Private STMicroAppVersion As String = ""
    Private STBootloaderVersion As String = ""

#End Region

#Region "Variables Declaration"

    'PLST
    Public PLSTchanged As Boolean = False
    ''' <summary>
    ''' Default and new values start equal, so while PLSTchanged is False both read 30.
    ''' </summary>
    Public defaultPLST As Integer = 30
    Public newPLST As Integer = 30

    'TF
    Public TFchanged As Boolean = False
    ''' <summary>
    ''' TF is the only setting in this block held as a Double rather than an Integer; both values
    ''' start at 1.
    ''' </summary>
    Public defaultTF As Double = 1
    Public newTF As Double = 1

    'PPP
    Public PPPchanged As Boolean = False
    Public defaultPPP As Integer = 50
    Public newPPP As Integer = 50

    'HS
    Public HSchanged As Boolean = False
    Public defaultHS As Integer = 1
    Public newHS As Integer = 1

    'FES
    Public FESchanged As Boolean = False
    Public defaultFES As Integer = 31
    Public newFES As Integer = 31

    'OF1
    Public OF1changed As Boolean = False
    Public defaultOF1 As Integer = 1
    Public newOF1 As Integer = 1

    'RJSP
    Public RJSPchanged As Boolean = False
    Public defaultRJSP As Integer = 0
    Public newRJSP As Integer = 0

    'GTOMode
    Public GTOModechanged As Boolean = False
    Public defaultGTOMode As Integer = 0
    Public newGTOMode As Integer = 0

    'RRRS
    Public RRRSchanged As Boolean = False
    Public defaultRRRS As Integer = 1
    Public newRRRS As Integer = 1

    'SWT_1
    Public SWT_1changed As Boolean = False

    'SWT_2
    Public SWT_2changed As Boolean = False

    'SWT_3
    Public SWT_3changed As Boolean = False

    'SWT_4
    Public SWT_4changed As Boolean = False

    'SWTS_1
    Public SWTS_1changed As Boolean = False
    ''' <summary>
    ''' The four SWTS settings share one starting value: default and new are each 500.
    ''' </summary>
    Public defaultSWTS_1 As Integer = 500
    Public newSWTS_1 As Integer = 500

    'SWTS_2
    Public SWTS_2changed As Boolean = False
    Public defaultSWTS_2 As Integer = 500
    Public newSWTS_2 As Integer = 500

    'SWTS_3
    Public SWTS_3changed As Boolean = False
    Public defaultSWTS_3 As Integer = 500
    Public newSWTS_3 As Integer = 500

    'SWTS_4
    Public SWTS_4changed As Boolean = False
    Public defaultSWTS_4 As Integer = 500
    Public newSWTS_4 As Integer = 500

    'CB1
    Public CB1changed As Boolean = False

    'CB2
    Public CB2changed As Boolean = False

    'CB3
    Public CB3changed As Boolean = False

    'CB5
    Public CB5changed As Boolean = False

    'CB6
    Public CB6changed As Boolean = False

    'CB7
    Public CB7changed As Boolean = False

    'CB8
    Public CB8changed As Boolean = False

    'CB9
    Public CB9changed As Boolean = False

    'CB10
    Public CB10changed As Boolean = False

    'CB11
    Public CB11changed As Boolean = False

    'CB12
    Public CB12changed As Boolean = False

    'CB13
    Public CB13changed As Boolean = False

    'CB14
    Public CB14changed As Boolean = False

    'Alert01
    Public Alert01 As Integer = 0

    'Alert02
    Public Alert02 As Integer = 0

    'Alert05
    Public Alert05 As Integer = 1

    'Alert05ms
    Public Alert05ms As Integer = 1

    'Alert06
    Public Alert06 As Integer = 0

    'Alert07
    Public Alert07 As Integer = 0
    'Alert08
    Public Alert08 As Integer = 0
    'Alert09
    Public Alert09 As Integer = 0
    'Alert10
    Public Alert10 As Integer = 1
    'Alert10ms
    Public Alert10ms As Integer = 1
    'Alert11
    Public Alert11 As Integer = 0
    'Alert12
    Public Alert12 As Integer = 0
    'Alert13
    Public Alert13 As Integer = 0
    'Alert14
    Public Alert14 As Integer = 1
    'Alert14ms
    Public Alert14ms As Integer = 1

#End Region

    ''' <summary>
    ''' Order matters: the controls must exist before handlers are attached, since AddHandler on a
    ''' control field that is still Nothing throws a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Check boxes 10, 15, 16 and 17 get CheckedChanged handlers attached in code here.
        AddHandler CheckBox10.CheckedChanged, AddressOf CheckBox10_CheckedChanged
        AddHandler CheckBox15.CheckedChanged, AddressOf CheckBox15_CheckedChanged
        AddHandler CheckBox16.CheckedChanged, AddressOf CheckBox16_CheckedChanged
        AddHandler CheckBox17.CheckedChanged, AddressOf CheckBox17_CheckedChanged
        ' Each of text boxes 2, 5, 6 and 7 gets a matching GotFocus and LostFocus pair, so a
        ' handler runs both when the box is entered and when it is left.
        AddHandler TextBox2.LostFocus, AddressOf TextBox2_LostFocus
        AddHandler TextBox2.GotFocus, AddressOf TextBox2_GotFocus
        AddHandler TextBox5.LostFocus, AddressOf TextBox5_LostFocus
        AddHandler TextBox5.GotFocus, AddressOf TextBox5_GotFocus
        AddHandler TextBox6.LostFocus, AddressOf TextBox6_LostFocus
        AddHandler TextBox6.GotFocus, AddressOf TextBox6_GotFocus
        AddHandler TextBox7.LostFocus, AddressOf TextBox7_LostFocus
        AddHandler TextBox7.GotFocus, AddressOf TextBox7_GotFocus
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the component container is left untouched and only the base
            ' cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if freeing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
