' Windows Forms under Mono needs a display: where there is no desktop, run these under xvfb-run.
Public Class Form1Tests

    <Fact>
    Public Sub MainOpensForm1AsItsMainWindow()
        Dim shown As Boolean, title As String = Nothing, prompt As String = Nothing
        Dim look As EventHandler = Nothing
        ' The handler removes itself first, so it runs only once; it reads the first open form and
        ' then closes it, which ends the message loop so that Main can return.
        look = Sub(sender, e)
                   RemoveHandler Application.Idle, look
                   Dim window = TryCast(Application.OpenForms(0), Form1)
                   shown = window IsNot Nothing AndAlso window.Visible
                   title = window?.Text
                   prompt = window?.addressTxt.Text
                   Application.OpenForms(0).Close()
               End Sub
        AddHandler Application.Idle, look

        ' Main blocks while the form is open and returns only after the Idle handler has closed
        ' it, so the three values are set by the time the asserts run.
        Global.Cloud_2._1._1.My.MyApplication.Main(New String() {})

        Assert.True(shown)
        Assert.Equal("IxleDex Cloud", title)
        Assert.Equal("Enter a web adress...", prompt)
    End Sub

    <Fact>
    Public Sub GoButtonOpensTheAddressTypedInTheBox()
        Using window As New RecordedForm()
            window.addressTxt.Text = "example.org"
            ' Appending after setting Text checks that the button uses the box's whole current
            ' text, "example.org" plus "/news".
            window.addressTxt.AppendText("/news")
            ' Addresses already exists here, because InitializeComponent placing the pane created
            ' it, and nothing has been recorded yet.
            Assert.Empty(window.Addresses)
            window.GoBtn.PerformClick()
            Assert.Equal({"example.org/news"}, window.Addresses)
        End Using
    End Sub

    <Fact>
    Public Sub SearchButtonSearchesForTheTermTypedInTheBox()
        Using window As New RecordedForm()
            window.TextBox1.AppendText("cats")
            window.TextBox1.AppendText(" & dogs")
            Assert.Empty(window.Addresses)
            window.SearchBtn.PerformClick()
            ' The term "cats & dogs" arrives escaped, with each space as %20 and the ampersand as
            ' %26.
            Assert.Equal({"www.homepage-finder.example/search?q=cats%20%26%20dogs"}, window.Addresses)
        End Using
    End Sub

    ''' <summary>
    ''' Form1, shown, whose browser pane hands its addresses to a recorder from the moment
    ''' InitializeComponent places the pane.
    ''' </summary>
    Private Class RecordedForm
        Inherits Form1

        Public Addresses As List(Of String)

        Public Sub New()
            Show()
        End Sub

        Private Sub RecordPane(ByVal sender As Object, ByVal e As EventArgs) Handles WebBrowser1.LocationChanged
            ' LocationChanged may fire more than once; this guard lets only the first call install
            ' the recorder, so the list is never replaced and the proxy is never wrapped twice.
            If Addresses IsNot Nothing Then Return
            Addresses = New List(Of String)
            ' The proxy is built for the field's own declared type, so it can be stored back into
            ' that field.
            Dim engine = GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
            engine.SetValue(WebBrowser1, New Recorder(engine.FieldType, engine.GetValue(WebBrowser1), Addresses).GetTransparentProxy())
        End Sub
    End Class

    ''' <summary>
    ''' Stands in front of Mono's browser engine: passes each call on, and notes each address that
    ''' the engine's Navigation is told to Go to.
    ''' </summary>
    Private Class Recorder
        Inherits RealProxy

        ''' <summary>
        ''' target is the real object that each call is forwarded to; addresses is the list shared
        ''' with RecordedForm.
        ''' </summary>
        Private ReadOnly target As Object
        Private ReadOnly addresses As List(Of String)

        Public Sub New(ByVal type As Type, ByVal target As Object, ByVal addresses As List(Of String))
            MyBase.New(type)
            Me.target = target
            Me.addresses = addresses
        End Sub

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            Dim request = DirectCast(message, IMethodCallMessage)
            Dim method = DirectCast(request.MethodBase, MethodInfo)
            Dim result = method.Invoke(target, request.Args)
            ' The Navigation getter's result is wrapped in another Recorder on the same list, so
            ' the Go calls made through it are seen.
            If method.Name = "get_Navigation" Then result = New Recorder(method.ReturnType, result, addresses).GetTransparentProxy()
            If method.Name = "Go" AndAlso TypeOf request.Args(0) Is String Then addresses.Add(CStr(request.Args(0)))
            ' The real result goes back to the caller with no out arguments.
            Return New ReturnMessage(result, Nothing, 0, request.LogicalCallContext, request)
        End Function
    End Class
End Class
