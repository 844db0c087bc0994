Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one thread with a message loop, as the program has one, and
''' gives the tests the program's settings, events and images.
''' </summary>
Friend Module Windows
    Private Loop_ As SynchronizationContext

    ''' <summary>
    ''' Runs Work on the window thread, from fresh default settings and no open window. Work that
    ''' has not ended in a minute, such as a roll that loops forever, fails the test.
    ''' </summary>
    Sub Run(Work As Action)
        If Loop_ Is Nothing Then Start()
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEvent(False)
        Loop_.Post(Sub()
                       Try
                           For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                               Open.Dispose()
                           Next
                           For Each Setting As Configuration.SettingsProperty In Stored.Properties
                               Stored(Setting.Name) = CInt(Setting.DefaultValue)
                           Next
                           Stored.Save()
                           Work()
                       Catch Ex As Exception
                           Failure = Ex
                       End Try
                       Done.Set()
                   End Sub, Nothing)
        If Not Done.WaitOne(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The window thread has not ended the test's work in a minute.")
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub Start()
        Dim Ready As New ManualResetEvent(False)
        Dim Thread As New Thread(Sub()
                                     Loop_ = New WindowsFormsSynchronizationContext()
                                     SynchronizationContext.SetSynchronizationContext(Loop_)
                                     GetType(WindowsApplication1.My.Resources.Resources).GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, New StampedResources())
                                     Ready.Set()
                                     Application.Run()
                                 End Sub) With {.IsBackground = True}
        Thread.SetApartmentState(ApartmentState.STA)
        Thread.Start()
        Ready.WaitOne()
    End Sub

    ''' <summary>The program's resources, each image stamped with its name in its Tag.</summary>
    Private Class StampedResources
        Inherits Resources.ResourceManager

        Sub New()
            MyBase.New("WindowsApplication1.Resources", GetType(Form1).Assembly)
        End Sub

        Public Overrides Function GetObject(name As String) As Object
            Return GetObject(name, Nothing)
        End Function

        Public Overrides Function GetObject(name As String, culture As Globalization.CultureInfo) As Object
            Dim Found As Object = MyBase.GetObject(name, culture)
            If TypeOf Found Is Image Then CType(Found, Image).Tag = name
            Return Found
        End Function
    End Class

    ReadOnly Property Stored As WindowsApplication1.My.MySettings
        Get
            Return WindowsApplication1.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Stores Value in the settings Prefix &amp; 1 to Prefix &amp; Count.</summary>
    Sub Store(Value As Integer, Prefix As String, Count As Integer)
        For Number As Integer = 1 To Count
            Stored(Prefix & Number) = Value
        Next
        Stored.Save()
    End Sub

    Sub Store(Value As Integer, ParamArray Names As String())
        For Each Name As String In Names
            Stored(Name) = Value
        Next
        Stored.Save()
    End Sub

    ''' <summary>Leaves only one weapon type in the roll: the others are marked as having nothing enabled.</summary>
    Sub OnlyType(Flag As String)
        Store(1, "WeapAssNo", "WeapLMGNo", "WeapRifleNo", "WeapShotNo", "WeapSMGNo", "WeapSniperNo", "WeapLegNo", "WeapExNo")
        Store(0, Flag)
    End Sub

    ''' <summary>The name of the resource an image was read from.</summary>
    Function Shown(Image As Image) As String
        Return CStr(Image.Tag)
    End Function

    ''' <summary>Raises a control's event through its protected On method, as the control itself does.</summary>
    Sub Raise(Target As Control, Name As String, Args As EventArgs)
        GetType(Control).GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Args})
    End Sub

    Sub Click(Target As Control)
        Raise(Target, "OnClick", EventArgs.Empty)
    End Sub

    Sub MouseMove(Target As Control)
        Raise(Target, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
    End Sub

    Function ShownForm1() As Form1
        Dim Main As New Form1()
        Main.Show()
        Return Main
    End Function

    ''' <summary>The Inventory window as Form1 opens it: the default instance.</summary>
    Function Inventory() As Form2
        Return WindowsApplication1.My.MyProject.Forms.Form2
    End Function

    ''' <summary>Runs Work and closes each message box it shows; returns their captions and texts.</summary>
    Function Answering(Work As Action) As List(Of String)
        Dim Seen As New List(Of String)
        Dim Watch As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Watch.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms.Cast(Of Form).Where(Function(Open) Open.GetType().Name.Contains("MessageBox")).ToList()
                                       Dim Text As FieldInfo = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       Seen.Add(Box.Text & ": " & If(Text Is Nothing, "", CStr(Text.GetValue(Box))))
                                       Box.Close()
                                   Next
                               End Sub
        Watch.Start()
        Try
            Work()
        Finally
            Watch.Dispose()
        End Try
        Return Seen
    End Function
End Module
