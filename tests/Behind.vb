Imports System.Runtime.CompilerServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests start behind Menuu's expiry check: this menu skips its Load (where the check stands),
''' and every test runs in a working folder of its own, where WINFOR & ":\S4930\..." files land.
''' </summary>
Public Class MenuuBehindCheck
    Inherits Menuu

    Protected Overrides Sub OnLoad(e As EventArgs)
    End Sub
End Class

''' <summary>Renders pages without paper, as a real print: IsPreview is False, so all pages flow.</summary>
Public Class PaperlessController
    Inherits System.Drawing.Printing.PreviewPrintController

    Public Overrides ReadOnly Property IsPreview As Boolean
        Get
            Return False
        End Get
    End Property
End Class

Public Module Behind

    ''' <summary>A new working folder and a menu behind the check as the program's default instance.</summary>
    Public Function NewMenu() As MenuuBehindCheck
        Dim dir = Path.Combine(Path.GetTempPath(), "part-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        Dim m As New MenuuBehindCheck()
        中学校システム_群馬_.My.MyProject.Forms.m_Menuu = m
        Return m
    End Function

    ''' <summary>
    ''' Runs code that opens modal dialogs (MsgBox, print dialogs, the preview) and answers each one
    ''' as a user pressing its OK button would; a dialog without one is closed. Gives the count of
    ''' dialogs answered.
    ''' </summary>
    Public Function Answered(action As Action) As Integer
        Dim n = 0
        Using t As New Windows.Forms.Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                       n += 1
                                       If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.Close()
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return n
    End Function

    ''' <summary>
    ''' Runs a whole test, forms and all, on a thread of its own and tells whether it ended within
    ''' 30 s. One that loops for ever is left behind, and keeps the test process from exiting once
    ''' the results are in. A failed assertion comes back to the caller.
    ''' </summary>
    Public Function Ends(test As Action) As Boolean
        Dim failure As Exception = Nothing
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              test()
                                          Catch ex As Exception
                                              failure = ex
                                          End Try
                                      End Sub) With {.IsBackground = True}
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(30000) Then Return False
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return True
    End Function

    ''' <summary>Cuts a file off right after the first place that text stands, inside its field.</summary>
    Public Sub CutOffAfter(path As String, text As String)
        File.WriteAllText(path, File.ReadAllText(path).Split({text}, StringSplitOptions.None)(0) & text)
    End Sub

    ''' <summary>The newest PDF the stand-in printer wrote into ~/PDF since start, once it stops growing (Nothing after 30 s).</summary>
    Public Function PrintedPdf(start As Date) As FileInfo
        Dim dir As New DirectoryInfo(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "PDF"))
        Dim size As Long = -1
        For i = 1 To 60
            Dim pdf = If(dir.Exists, dir.GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= start).OrderBy(Function(f) f.LastWriteTime).LastOrDefault(), Nothing)
            If pdf IsNot Nothing AndAlso pdf.Length > 0 AndAlso pdf.Length = size Then Return pdf
            size = If(pdf Is Nothing, -1, pdf.Length)
            Threading.Thread.Sleep(500)
        Next
        Return Nothing
    End Function

    ''' <summary>Calls a member of the program that has no public way in (an event handler, a Private Sub).</summary>
    Public Function CallOn(target As Object, name As String, ParamArray args() As Object) As Object
        Dim t = target.GetType()
        Do
            Dim m = t.GetMethods(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly) _
                .FirstOrDefault(Function(x) x.Name = name AndAlso x.GetParameters().Length = args.Length)
            If m IsNot Nothing Then Return m.Invoke(target, args)
            t = t.BaseType
        Loop While t IsNot Nothing
        Throw New MissingMethodException(target.GetType().Name, name)
    End Function

    ''' <summary>Reads or writes a field of the program's, Private ones too.</summary>
    Public Function FieldOf(target As Object, name As String) As FieldInfo
        Dim t = target.GetType()
        Do
            Dim f = t.GetField(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return f
            t = t.BaseType
        Loop While t IsNot Nothing
        Throw New MissingFieldException(target.GetType().Name, name)
    End Function
End Module
