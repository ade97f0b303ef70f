Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs each test on a user-interface thread of its own, where the forms' default instances are
''' new, and reaches the forms' protected event raisers, the car's spin state and the images that
''' My.Resources hands out.
''' </summary>
Friend Module Helpers

    Sub OnNewUiThread(ByVal test As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ui As New Thread(Sub()
                                 Try
                                     test()
                                 Catch e As Exception
                                     failure = ExceptionDispatchInfo.Capture(e)
                                 Finally
                                     For Each form In Application.OpenForms.Cast(Of Form).ToList()
                                         form.Dispose()
                                     Next
                                     ResourcesField.SetValue(Nothing, Nothing)
                                 End Try
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(20000), "The test's user-interface thread did not end.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Shows the car as My.Application does at start, and returns it.</summary>
    Function StartCar() As MainForm
        MyProject.Forms.MainForm.Show()
        Return MyProject.Forms.MainForm
    End Function

    Sub Raise(ByVal target As Object, ByVal raiser As String, ByVal e As EventArgs)
        target.GetType().GetMethod(raiser, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Property SpinState(ByVal car As MainForm) As Integer
        Get
            Return SpinField.GetValue(car)
        End Get
        Set(ByVal value As Integer)
            SpinField.SetValue(car, value)
        End Set
    End Property

    Private ReadOnly SpinField As FieldInfo = GetType(MainForm).GetField("SpinInteger", BindingFlags.Instance Or BindingFlags.NonPublic)

    ''' <summary>
    ''' From here on, My.Resources hands out its images through a resource manager that keeps
    ''' each one in the returned list.
    ''' </summary>
    Function RecordFrames() As List(Of Bitmap)
        Dim manager As New RecordingResources()
        ResourcesField.SetValue(Nothing, manager)
        Return manager.Given
    End Function

    Private ReadOnly ResourcesField As FieldInfo = GetType(Global.Audi_A4_Animation.My.Resources.Resources).GetField("resourceMan", BindingFlags.Static Or BindingFlags.NonPublic)

    Private Class RecordingResources
        Inherits Resources.ResourceManager

        Public ReadOnly Given As New List(Of Bitmap)

        Sub New()
            MyBase.New("Audi_A4_Animation.Resources", GetType(MainForm).Assembly)
        End Sub

        Public Overrides Function GetObject(ByVal name As String, ByVal culture As Globalization.CultureInfo) As Object
            Dim image = MyBase.GetObject(name, culture)
            Given.Add(image)
            Return image
        End Function
    End Class

    ''' <summary>Handles the window system's messages until the condition holds or 5 seconds pass.</summary>
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim timer = Stopwatch.StartNew()
        While Not condition() AndAlso timer.ElapsedMilliseconds < 5000
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Return condition()
    End Function

End Module
