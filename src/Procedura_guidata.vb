Imports System.Threading
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cult is a String with no initializer, so it is Nothing until assigned; string operations on
    ''' it before then, such as reading its Length, throw NullReferenceException.
    ''' </summary>
    Dim cult As String
    ''' <summary>
    ''' Only inifile is Public; every other field in this part of the class is declared with Dim and
    ''' so is private to Procedura_guidata. As a String with no initializer it is Nothing until
    ''' something assigns it.
    ''' </summary>
    Public inifile As String

    'questa variabile globale serve per uscire o no dalla procedura di errore
    ''' <summary>
    ''' ricautComs is Nothing until assigned.
    ''' </summary>
    Dim ricautComs As String()
    ''' <summary>
    ''' These four Integers start at 0. Code that treats 0 as a real setting cannot tell it apart
    ''' from "never stored".
    ''' </summary>
    Dim ricautIndCom, ricautBaud, ricautParity, ricautAddr As Integer

    ''' <summary>
    ''' As a Byte it holds only 0 to 255. With VB's default integer overflow checking, assigning a
    ''' value outside that range throws OverflowException rather than wrapping.
    ''' </summary>
    Dim FiltMask18 As Byte

    ''' <summary>
    ''' fw starts at 0 like the other Integer fields, so reading it before any assignment yields 0
    ''' rather than an error.
    ''' </summary>
    Dim fw As Integer

    ''' <summary>
    ''' components is Nothing until a container is assigned. IContainer extends IDisposable, and
    ''' disposing a Container disposes every component added to it, so components placed there share
    ''' the container's lifetime.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field lets a method with a Handles clause on it receive that control's
    ''' events. The handler is attached when a control is assigned to the field, and it is detached
    ''' from the old control when the field is reassigned. Pictures are declared for the numbers 1
    ''' to 3, 9 to 16 and 18 to 24.
    ''' </summary>
    Friend WithEvents PictureOUT3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureOUT18 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Friend makes these labels reachable from any code in the same assembly, so another form
    ''' holding a Procedura_guidata instance can change their text or visibility directly, not only
    ''' this class.
    ''' </summary>
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' A WithEvents field that holds no control reads as Nothing, so using PictureBox2 or
    ''' PictureBox4 before a control is assigned throws NullReferenceException.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' Eight ButtonOut fields cover the numbers 17 to 24. Their declaration order (24, 20, 22, 18,
    ''' 23, 19, 21, 17) has no effect on how the buttons are created or laid out; that depends only
    ''' on the code that assigns and positions them.
    ''' </summary>
    Friend WithEvents ButtonOut24 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut20 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut22 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut18 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut23 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut19 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut21 As System.Windows.Forms.Button
    Friend WithEvents ButtonOut17 As System.Windows.Forms.Button
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBoxError13 down to ComboBoxError9 are each declared next to a Label. A Handles clause
    ''' naming one of these combo boxes, such as one on SelectedIndexChanged, fires only after a
    ''' ComboBox has been assigned to that field.
    ''' </summary>
    Friend WithEvents ComboBoxError13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxError12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxError11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxError10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxError9 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Label4, like every control field here, is Friend. Replacing it from outside the class with a
    ''' new Label moves its WithEvents handlers to the new instance, but it does not add the new
    ''' label to the form's Controls collection, so the old label stays on screen.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
