' Declares a Windows Forms window built from buttons and labels arranged in flow-layout panels and
' plain panels, along with the state and resources its code shares. The constructor reads its
' settings from App.EmbeddedData and App.StringTable at fixed positions, creates a ConvertSinglish
' and an Office instance, and builds two fonts. Only after that does it call InitializeComponent,
' so all of these objects already exist when the controls are set up. The form owns both fonts and
' releases them together with the designer container when it is disposed. Four fields hold drag
' state, and the constructor sets only the enable flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VirtualKeyboard
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs even when disposing a component or one
        ' of the fonts throws.
        Try
            ' Managed components and the two fonts are released only on an explicit Dispose. On
            ' the finalizer path they may already be gone, so they are left alone.
            If disposing Then
                If Not (_components Is Nothing) Then
                    _components.Dispose()
                End If
                ' The constructor creates both fonts before InitializeComponent, so on a fully
                ' constructed form they are non-null here and need no Nothing check, unlike
                ' _components.
                officeFont.Dispose()
                unicodeFont.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents binds any Handles-clause handlers in this partial class
    ''' whenever a field is assigned. Reassigning a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents _flowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _flowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _button12 As System.Windows.Forms.Button
    Friend WithEvents _button14 As System.Windows.Forms.Button
    Friend WithEvents _button15 As System.Windows.Forms.Button
    Friend WithEvents _button18 As System.Windows.Forms.Button
    Friend WithEvents _flowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _button21 As System.Windows.Forms.Button
    Friend WithEvents _button22 As System.Windows.Forms.Button
    Friend WithEvents _button23 As System.Windows.Forms.Button
    Friend WithEvents _button24 As System.Windows.Forms.Button
    Friend WithEvents _button25 As System.Windows.Forms.Button
    Friend WithEvents _button26 As System.Windows.Forms.Button
    Friend WithEvents _button27 As System.Windows.Forms.Button
    Friend WithEvents _button28 As System.Windows.Forms.Button
    Friend WithEvents _button29 As System.Windows.Forms.Button
    Friend WithEvents _button30 As System.Windows.Forms.Button
    Friend WithEvents _button31 As System.Windows.Forms.Button
    Friend WithEvents _button32 As System.Windows.Forms.Button
    Friend WithEvents _button33 As System.Windows.Forms.Button
    Friend WithEvents _button34 As System.Windows.Forms.Button
    Friend WithEvents _button35 As System.Windows.Forms.Button
    Friend WithEvents _button36 As System.Windows.Forms.Button
    Friend WithEvents _button37 As System.Windows.Forms.Button
    Friend WithEvents _button38 As System.Windows.Forms.Button
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _button41 As System.Windows.Forms.Button
    Friend WithEvents _button42 As System.Windows.Forms.Button
    Friend WithEvents _button43 As System.Windows.Forms.Button
    Friend WithEvents _button44 As System.Windows.Forms.Button
    Friend WithEvents _button46 As System.Windows.Forms.Button
    Friend WithEvents _button47 As System.Windows.Forms.Button
    Friend WithEvents _button49 As System.Windows.Forms.Button
    Friend WithEvents _button50 As System.Windows.Forms.Button
    Friend WithEvents _flowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _button51 As System.Windows.Forms.Button
    Friend WithEvents _button52 As System.Windows.Forms.Button
    Friend WithEvents _button53 As System.Windows.Forms.Button
    Friend WithEvents _button54 As System.Windows.Forms.Button
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _button57 As System.Windows.Forms.Button
    Friend WithEvents _button58 As System.Windows.Forms.Button
    Friend WithEvents _button59 As System.Windows.Forms.Button
    Friend WithEvents _button60 As System.Windows.Forms.Button
    Friend WithEvents _button61 As System.Windows.Forms.Button
    Friend WithEvents _button62 As System.Windows.Forms.Button
    Friend WithEvents _button55 As System.Windows.Forms.Button
    Friend WithEvents _panel3 As System.Windows.Forms.Panel
    Friend WithEvents _button82 As System.Windows.Forms.Button
    Friend WithEvents _button81 As System.Windows.Forms.Button
    Friend WithEvents _button77 As System.Windows.Forms.Button
    Friend WithEvents _button76 As System.Windows.Forms.Button
    Friend WithEvents _button75 As System.Windows.Forms.Button
    Friend WithEvents _button67 As System.Windows.Forms.Button
    Friend WithEvents _button66 As System.Windows.Forms.Button
    Friend WithEvents _button65 As System.Windows.Forms.Button
    Friend WithEvents _button64 As System.Windows.Forms.Button
    Friend WithEvents _button63 As System.Windows.Forms.Button
    Friend WithEvents _button56 As System.Windows.Forms.Button
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _sinhalaLabel As System.Windows.Forms.Label
    Friend WithEvents _labelL2 As System.Windows.Forms.Label
    Friend WithEvents _button78 As System.Windows.Forms.Button
#End Region
    ''' <summary>
    ''' Only _isDragEnabled is set by the constructor. _isDragging starts as False and both offsets
    ''' start at 0 by default.
    ''' </summary>
    Dim _isDragEnabled As Boolean
    Dim _isDragging As Boolean
    Dim _dragOffsetX As Integer
    Dim _dragOffsetY As Integer
    ''' <summary>
    ''' This is the Win32 class-style bit that asks the system to draw a drop shadow behind the
    ''' window.
    ''' </summary>
    Const CS_DROPSHADOW As Integer = &H20000
    Dim _singlishConverter As ConvertSinglish
    Dim _office As Office
    ''' <summary>
    ''' Both fonts are public but owned by the form, and Dispose frees them. Code outside the form
    ''' that keeps a reference must not use it after the form is disposed.
    ''' </summary>
    Public officeFont, unicodeFont As Font

    Public Sub New()
        ' Any non-zero stored value enables dragging. Only zero disables it.
        _isDragEnabled = App.EmbeddedData.ReadInt32(16900) <> 0
        _singlishConverter = New ConvertSinglish
        _office = New Office
        ' The family name comes from the string table. Size, style, unit and character set come
        ' from consecutive embedded slots 4 bytes apart, with the size read as a Single. CType
        ' converts the style and unit integers to enums without range checks, while CByte throws
        ' an OverflowException if the stored character set is outside 0 to 255.
        officeFont = New Font(App.StringTable.ReadString(35297), App.EmbeddedData.ReadSingle(16904), CType(App.EmbeddedData.ReadInt32(16908), Drawing.FontStyle), CType(App.EmbeddedData.ReadInt32(16912), Drawing.GraphicsUnit), CByte(App.EmbeddedData.ReadInt32(16916)))
        ' This follows the same pattern as officeFont but uses its own string and the next five
        ' slots, so the two fonts can be configured independently.
        unicodeFont = New Font(App.StringTable.ReadString(182), App.EmbeddedData.ReadSingle(16920), CType(App.EmbeddedData.ReadInt32(16924), Drawing.FontStyle), CType(App.EmbeddedData.ReadInt32(16928), Drawing.GraphicsUnit), CByte(App.EmbeddedData.ReadInt32(16932)))

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
End Class
