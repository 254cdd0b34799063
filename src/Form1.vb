' Defines the main window's state: the designer-built controls, public character-table constants,
' and a per-form instance of each cipher helper. Construction follows a fixed order. Field
' initializers first create the helpers and the extension list, then New calls InitializeComponent
' to build the controls, so no control exists before that call. Dispose releases the designer's
' component container and then always hands off to the base form.
Imports System.Security.Cryptography

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form's Dispose runs even if disposing the component
        ' container throws, so the base cleanup is never skipped.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects may already be finalized, so the container is touched only on an explicit
            ' Dispose. It can also be Nothing when no components were added to it.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so any handler declared with a Handles clause for
    ''' it is attached or detached automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DomainUpDown2 As System.Windows.Forms.DomainUpDown
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Lblicono As System.Windows.Forms.Label
    Friend WithEvents Lblpass2 As System.Windows.Forms.Label
    Friend WithEvents lblpass1 As System.Windows.Forms.Label
    Friend WithEvents Lblgenerarconra As System.Windows.Forms.Label
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents lblcifrarclave As System.Windows.Forms.Label
    Friend WithEvents lblcodificar As System.Windows.Forms.Label
    Friend WithEvents lbldecodificar As System.Windows.Forms.Label
    Friend WithEvents FormSkin1 As ThemedTitleBar
    Friend WithEvents Lblhora As System.Windows.Forms.Label
    Friend WithEvents Lblogo As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents mmm As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblcesa As System.Windows.Forms.TextBox
    Friend WithEvents Lblsegundos As System.Windows.Forms.Label
    Friend WithEvents lblbarra2 As System.Windows.Forms.Label
    Friend WithEvents Lblminutos As System.Windows.Forms.Label
    Friend WithEvents Lblbarra1 As System.Windows.Forms.Label
    Friend WithEvents Claveprimaria As System.Windows.Forms.TextBox
    Friend WithEvents MdContextMenuStrip1 As ContextMenuControl
    Friend WithEvents AbirClaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarClaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PegarToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BorrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GuardarClavesYTextoEncriptadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportarClavesYTextoEncriptadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CifrarClaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so code in that handler must not
    ''' touch these controls directly. ProgressChanged and RunWorkerCompleted are raised on the UI
    ''' thread when the worker is started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pgb_Compressed_Percentage As System.Windows.Forms.ProgressBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents chk_use_encryption As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Passphrase As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compression_Ratio As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txt_Compressed_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chk_Use_Prefix_Suffix As System.Windows.Forms.CheckBox
    Friend WithEvents txt_UnCompressed_Size As System.Windows.Forms.TextBox
    Friend WithEvents txt_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbo_Encoding As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GuardarTextoEncriptadoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarClavePrimariaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModoParanoicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModoSeguroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents CodificarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecodificarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ConvertiImagenEnTextoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CodificarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecodificarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' _currentText and _charBuffer start as Nothing. They are instance fields, so each open form
    ''' keeps its own values.
    ''' </summary>
    Private _currentText As String
    Private _charBuffer As Char()
#Region "CifrarInfo"
    ''' <summary>
    ''' Being Const, every reference to it is replaced by this literal at compile time, so the table
    ''' cannot be changed at run time, and editing it changes every value derived from it.
    ''' </summary>
    Public Const UCAZ As String = _
    "ABCDEFGHIJKLMNOPQRSTUVWXYZmTknnB57npoS223aZ4J3oAbbD/THCvsn1v88rvbrhXVF7cTZ77+BQem7HaRQz5vXFMJK00YoqL5gelchlDlatUVQmOXLiUi9fl/4kCZWL0per58e8J/+IpNjyzkgZb5QgsFQgykkyjakzMtL2wUL8rBMd/FwhmXLRfIlmBK3P5k"
    ''' <summary>
    ''' Like the table above, this is a fixed compile-time string shared through the class name
    ''' rather than through a form instance.
    ''' </summary>
    Public Const LowerCharset As String = _
    "abcdefghijklmnopqrstuvwxyzqcq5BXvsNJzl20X4cHzlT540JwJwb51cjMMMZ7kcONbO8hhCjK0M4cNK10HGIvVmwaE9rpnR0ezYO5D8y/p1XLf7y54jVbSo9eZtHhCJw0VUB8YEluI3FtmXwgFJoRWvBBDylyfzTqnjhNE/9zf9ch2mX8DaE9PUCbELjx629muewRmjgDR2GhMR19w2ZRhRm+Okqf5+INVTqMXfodF1/W+2DX0b1miPKqkyx1qHrLa+Ek7BX/zdwhxzgq+XrAE590SGvoW0Y804DTEEh6gui5tEtM0cYU2hYRXc6aYwj+4MA8b20cuz6i8U7JjV7scu"

    ''' <summary>
    ''' Contains decimal digits only, so each character can be read as a value from 0 to 9.
    ''' </summary>
    Public Const NumericTable As String = _
        "01236686404960923031209489843593937058166679887538489907595585864433125205260220803600604880390190687062487417755885600206620104925639654567662278418629413689119371346741870919521872469831103301780070760117840900390749335946575543872694957679199021560420911297893471676932894983823573459933099956776818164436112659430484567429904970022746020508373098712837662278418629413689119371346741870919521872469831103301780070760117840900390749335946575543872694957679199021560420911297893471676932"
    'carácteres considerados complejo

    Public Const EmptyValue As String = ""
    ''' <summary>
    ''' Built by joining literal text with ChrW calls for code points from &amp;H7F to &amp;HAD,
    ''' which sit beside printable characters in the same string. The doubled quote inside the first
    ''' literal stands for a single quote character.
    ''' </summary>
    Public Const ExtendedCharset As String = " !""#$%&'()*+,-./:;<=>?@[\]^_`{|}~" & ChrW(&H7F) & "ôaã8Êo" & ChrW(&H7F) & "¦KÊ«Œ0ç]îðQ(C=ê²ÈbøÁINü~óšoawåø¸ODÏÖh‘8µåÃ´«è^^àÎJ>†»}g·±ü_%ÚŒõ½¿àSÛù-cÄä#ñAÍÆ{=Ÿî|÷oeß³&@œ–€" & ChrW(&H81) & "‚ƒ„…†‡ˆ‰Š‹Œ" & ChrW(&H8D) & "Ž" & ChrW(&H8F) & ChrW(&H90) & "‘’""•–—˜™š›œ" & ChrW(&H9D) & "žŸ" & ChrW(&HA0) & "¡¢£¤¥žr[ý=©ï02=Ìºw½v2g>Uu¸Å;ž„sæ…›Õ£Aum½9Ì¤`¢ä" & ChrW(&H81) & "¨úðØOEÒ‡¸ÖÈÛU2¼œ’" & ChrW(&H90) & "§FÐãu,Â¾ý@»Ä.7" & ChrW(&H81) & "šMõg=AdÒSU[Â" & ChrW(&H8F) & "Œ›†ÞG\Ñ" & ChrW(&HA0) & "ú†W(ð¦§¨©ª«¬" & ChrW(&HAD) & "®¯°±²³´µ¶·¸¹º»¼½¾¿ÀÁÂÃÄÅÆSavNbO6P4WMt5LT59TMo6QKeZNgLbGMXW83l8hRa2Cf4JOAVR0eLLELPuYaKVsTHyo1ufGGWwIvbj66QTVH4EMcd5UTclj7jZHÓÔÕÖ×ØÙÚÛÜÝÞßàáâãäåæçèéêëìíîïðñòóôõö÷øùúûüýþÿ"
    ''' <summary>
    ''' These three helpers are created once per form by field initializers, which run before the
    ''' body of New and thus before any control exists.
    ''' </summary>
    Private _keyManager As New EmptyHost
    Private _chainCipher As New RijndaelCipher
    Private _caesarEngine As New kpy.CeasarShiftCipherEngine
#End Region

#Region "Globales"

    ''' <summary>
    ''' A one-element array whose single entry is read from ResourceStrings.uc when the form
    ''' instance is built, so that lookup runs once per form rather than on each use.
    ''' </summary>
    Private _allowedExtensions As String() = {ResourceStrings.uc(857908876)}

#End Region

    ''' <summary>
    ''' InitializeComponent must run first here: it builds the controls declared above, and until
    ''' they are assigned those fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
