Imports System.Text
Imports System.Collections.Generic
Imports System.Runtime.InteropServices
Imports System.Threading


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNt
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Global Variables"
    ''' <summary>
    ''' These three start as Nothing and must be assigned before the first Append or Add.
    ''' </summary>
    Dim SearchStringList As Specialized.StringCollection
    Dim TextCache As StringBuilder
    Dim SearchResult As StringBuilder

    ' Книги с их размерами и расположением в панели
    Dim PanelCardList As List(Of PanelCard)
    ' Панель предыдущей выбранной книги в навигации
    Dim PrevBookPanel As Panel

    ' Высота панели книги с названием без учета смещения
    Dim BookPanelTitleHeight As Integer = 18

    ''' <summary>
    ''' Both filters start off, so a first search matches any case and any word part.
    ''' </summary>
    Dim WordFilterIsSet As Boolean = False
    Dim CapFilterIsSet As Boolean = False

    ''' <summary>
    ''' Stays Nothing until help is first opened.
    ''' </summary>
    Dim HelpForm As frmHelp = Nothing

    ''' <summary>
    ''' Color is a structure, and VB Const cannot hold one, so these are instance fields and could
    ''' be reassigned at run time.
    ''' </summary>
    Dim TitleLabelColor As Color = Color.FromArgb(230, 224, 206)
    Dim PanelCardColor As Color = Color.FromArgb(250, 246, 220)

    Dim TextColor As Color = Color.Black
    Dim TextColorMouseover As Color = Color.FromArgb(40, 130, 150)

    ' Расположение глав и номера глав
    ' Массивы, используемые при вычислении положения глав
    ''' <summary>
    ''' Both arrays are Nothing until sized, so reading Length before then throws.
    ''' </summary>
    Dim ChptPos() As Integer
    Dim ChptText() As String

    Dim ChapterSelectTextBoxInChange As Boolean = False
    Dim BookInputComplete As Boolean = False

    Dim SearchCountRes As SearchCountResult

    ' Признак создания текстового файла с глововыми позициями
    Dim GetChptPosData As Boolean = False
    ' Список книг, имеющих только одну главу. Используется в GetChptPosData
    Dim OneChapterBooksForChptPos As String = ""
    ' Полученное расположение глав
    ''' <summary>
    ''' Unlike TextCache and SearchResult, this builder exists from construction, so it can be
    ''' appended to without a check.
    ''' </summary>
    Dim ChptPosData As New StringBuilder

    Dim ChptPosRow As Integer
    ''' <summary>
    ''' This timer is created by its field initializer, which runs before InitializeComponent, so it
    ''' exists before any control does. A Windows Forms timer raises Tick on the UI thread, so its
    ''' handler may touch controls directly.
    ''' </summary>
    Dim WithEvents ChptPosTimer As New System.Windows.Forms.Timer
#End Region

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent runs, so nothing may read them before this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when disposing the container throws, so the
        ' form's own handle is still released.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched. The container is skipped then, and also while it is
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
