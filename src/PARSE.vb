Imports System.Data.OleDb

Partial Public Class PARSE
    Inherits System.Windows.Forms.Form

    Dim DIRECT As String
    Public starttime As DateTime
    Public endtime As DateTime
    Public WithEvents ExecutionTimeLabel As Label
    Public WithEvents ExecutionTimeCounterLabel As Label
    Friend WithEvents PictureBox1 As PictureBox
    Public duration As TimeSpan

    ''' <summary>
    ''' Only LineLen, MaxLength and AmpCount are Short. I and every name after AmpCount are
    ''' Object, so operations on them are resolved at run time. A Short holds at most
    ''' 32767, so assigning a larger length raises an OverflowException.
    ''' </summary>
    Dim I As Object, LineLen, MaxLength, AmpCount As Short, TextLine2, CHAR1, TextLine1,
LastStringW, Flag1 As Object
    Dim AddOkW As Boolean
    Dim Current1, Current2, Temp1 As Object

    Private Shared m_vb6FormDefInstance As PARSE
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is kept as the default, and later instances never
        ' replace it. This runs before InitializeComponent, so the default can be recorded before
        ' its controls exist.
        If m_vb6FormDefInstance Is Nothing Then
            ' While this flag is set, the instance under construction becomes the default without
            ' the entry-point check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry-point check is swallowed and leaves the default
                ' instance unset, and construction still continues. One such case is an assembly
                ' loaded as a library, whose EntryPoint is Nothing.
                Try
                    ' For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The designer container is released only on an explicit Dispose call, when Disposing is True,
    ''' and not from the finalizer, where it may already have been collected.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, on both paths, and only after the designer container.
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents List3 As System.Windows.Forms.ListBox
    Public WithEvents List2 As System.Windows.Forms.ListBox
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents EXCLUDE As System.Windows.Forms.Label
    Public WithEvents CORRECTED As System.Windows.Forms.Label
    Public WithEvents REJECTS As System.Windows.Forms.Label
    Public WithEvents INIT As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
