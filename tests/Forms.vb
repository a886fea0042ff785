Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading

' The forms share one Windows Forms message loop, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 001 and 002 are both assemblies named WindowsApplication1 with a Form1 in the same namespace, so
''' each is loaded from its own build output and driven through its controls by name.
''' </summary>
Module Forms
    Private ReadOnly loaded As New Dictionary(Of String, Assembly)

    Function Open(ByVal folder As String) As Form
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        If Not loaded.ContainsKey(folder) Then
            Dim root = AppDomain.CurrentDomain.BaseDirectory
            loaded(folder) = Assembly.LoadFile(Path.GetFullPath(Path.Combine(root, "..", "..", "..", "..", folder, "src", "bin", "Debug", "net48", "WindowsApplication1.exe")))
        End If
        Dim f = CType(Activator.CreateInstance(loaded(folder).GetType("WindowsApplication1.Form1")), Form)
        f.Show()
        Return f
    End Function

    Function Find(ByVal f As Form, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Clicks a button or menu item and returns the text of the message box it opens, or Nothing.</summary>
    Function ClickForMessage(ByVal clickable As Object) As String
        Dim shown As String = Nothing
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               For Each o As Form In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                   ' Mono draws the message box text itself, so it is read from the box's own fields.
                                   shown = String.Join(" ", o.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(o)))
                                   o.Close()
                               Next
                           End Sub
        t.Start()
        clickable.PerformClick()
        t.Stop()
        Return shown
    End Function
End Module

''' <summary>003: its Form1 as the program starts it, under de-DE, and a way to pick list items.</summary>
Module Spokomat3
    ''' <summary>
    ''' The update notice is owned by the last Form1 started. When the test domain unloads, Mono finalizes
    ''' the forms in no set order and an owner link then breaks a form's layout, so the links are cut first.
    ''' </summary>
    Sub New()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(o) o.Owner = Nothing)
    End Sub

    Function Start() As Spokomat.Form1
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Dim f As New Spokomat.Form1
        f.Show()
        Return f
    End Function

    Sub Pick(ByVal box As ComboBox, ByVal item As String)
        box.SelectedIndex = box.Items.IndexOf(item)
    End Sub

    ''' <summary>What the browser and file manager stand-ins were asked to open, waiting a moment for them.</summary>
    Function Opened() As String
        Dim log = Environment.GetEnvironmentVariable("STUB_OPENED")
        For i = 1 To 50
            If File.Exists(log) Then Return File.ReadAllText(log)
            Thread.Sleep(100)
        Next
        Return ""
    End Function
End Module
