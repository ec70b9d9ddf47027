' Drives the main window of a setup tool. The constructor binds the version list to an observable
' collection of version entries, so the list shows each entry's DisplayName. Progress is held in a
' dependency property whose change callback writes the rounded percentage into a text label.
Imports System.IO.Compression
Imports MaxTool_Setup.MaxTool_Setup.WSH
Imports MaxTool_Setup.MaxTool_Setup.Model
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Animation
Imports System.ComponentModel
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Threading.Tasks
Imports WPF = System.Windows.Controls
Imports System.Collections.ObjectModel

Public Class MainWindow

#Region "Language"
    Public Shared IsEnglishLanguage As Boolean = True
#End Region

#Region "Setup State"
    Private _installPath As String
    Private _addonsPath As String
    Private Shared _tempFolder As String
    ''' <summary>
    ''' Equals 40 × 1024³ bytes, that is 40 GiB.
    ''' </summary>
    Private Const MinFreeSpaceBytes As Long = 42949672960L
    Private _lastProgress As Double
    Private _animatedProgress As Double
    Private _progressStep As Double
#End Region

#Region "Dependency Properties"
    ''' <summary>
    ''' The default is 0.0. Writes through ProgressValue go through SetValue, so they must run on
    ''' the window's UI thread.
    ''' </summary>
    Public Shared ReadOnly ProgressValueProperty As DependencyProperty =
        DependencyProperty.Register(
        "ProgressValue",
        GetType(Double),
        GetType(MainWindow),
        New PropertyMetadata(0.0, AddressOf OnProgressValueChanged_Static))

    Private Shared Sub OnProgressValueChanged_Static(d As DependencyObject, e As DependencyPropertyChangedEventArgs)
        ' Math.Round uses banker's rounding by default, so 42.5 shows as "42%" and 43.5 as "44%".
        CType(d, MainWindow).lbl_Percent.Text = Math.Round(CDbl(e.NewValue)).ToString() & "%"
    End Sub
#End Region

#Region "Private Fields"
    Private ProgressType As TaskScheduler

    Public Property ProgressValue As Double
        Get
            Return CDbl(GetValue(ProgressValueProperty))
        End Get
        Set(value As Double)
            SetValue(ProgressValueProperty, value)
        End Set
    End Property


    Private _currentSetup_Option As SetupOption
    Public IsReady As Boolean

    Private ReadOnly _corelVersions As ObservableCollection(Of CorelVersionInfo) =
    New ObservableCollection(Of CorelVersionInfo)
#End Region


#Region "SetUp Spec"
    Public Sub New()
        InitializeComponent()
        IsReady = True
        ' Adding or removing entries in the collection updates the list automatically.
        lstVersions.ItemsSource = _corelVersions
        lstVersions.DisplayMemberPath = "DisplayName"
        Me.Title = "Max Tool"
    End Sub


#End Region

#Region "Version Info"
    ''' <summary>
    ''' These properties raise no change notifications, so editing an entry that is already listed
    ''' does not refresh its text.
    ''' </summary>
    Public Class CorelVersionInfo
        Public Property DisplayName As String
        Public Property InstallPath As String
        Public Property AddonsPath As String
        Public Property IsSelected As Boolean
        Public Property IsInstalled As Boolean
    End Class
#End Region

End Class
