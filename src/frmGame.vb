' Declares one partial half of a Windows Forms form: the constructor builds the controls through
' InitializeComponent, and the Dispose override releases the designer's component container before
' handing off to the base form. The controls include six numbered picture box and text box pairs,
' a second set of six prefixed pairs, buttons, labels, a timer and text boxes, all declared
' WithEvents. Per-instance counters, flags, arrays and ADODB objects sit alongside them.
Imports System.Data.OleDb
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form constructor runs first, so InitializeComponent adds controls to an already
        ' initialized form.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private numType As Integer
    Private isType1 As Boolean
    Private isType2 As Boolean
    Private isType3 As Boolean
    Private isType4 As Boolean
    Private isType5 As Boolean
    Private isType6 As Boolean
    ''' <summary>
    ''' These three arrays are declared without bounds, so each stays Nothing until it is sized with
    ''' ReDim or assigned.
    ''' </summary>
    Private getRand() As Integer
    Private wordRand() As String
    Private numWord() As Integer

    ''' <summary>
    ''' Both ADODB objects are created by their New initializers whenever a form instance is
    ''' constructed, before the constructor body runs; nothing here opens the connection.
    ''' </summary>
    Private cnn As New ADODB.Connection
    Private rs_g As New ADODB.Recordset
    Private sec As Integer
    Private min As Integer
    Private tm As String


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, which is the explicit
        ' Dispose path rather than finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()

            End If
        End If
        ' The base call sits outside both checks, so it runs whatever the flag is.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTyping As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents tn_pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_txt1 As System.Windows.Forms.TextBox
    Friend WithEvents tn_txt2 As System.Windows.Forms.TextBox
    Friend WithEvents tn_pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_txt4 As System.Windows.Forms.TextBox
    Friend WithEvents tn_txt3 As System.Windows.Forms.TextBox
    Friend WithEvents tn_pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_pic6 As System.Windows.Forms.PictureBox
    Friend WithEvents tn_txt5 As System.Windows.Forms.TextBox
    Friend WithEvents tn_txt6 As System.Windows.Forms.TextBox
    Friend WithEvents tn_pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdMore As System.Windows.Forms.Button
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    ''' <summary>
    ''' Because the field is WithEvents, a method with a Handles clause for Timer1.Tick is attached
    ''' automatically when InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents cmdReloadPic As System.Windows.Forms.Button
    Friend WithEvents cmdSupports As System.Windows.Forms.Button

#End Region

End Class
