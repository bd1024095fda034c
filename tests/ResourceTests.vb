Imports System.Reflection

''' <summary>The program's resources: each window, panel and report finds what its designer loads.</summary>
Public Class ResourceTests
    <Fact>
    Public Sub EveryFormPanelAndReportConstructs()
        LoadShippedData()
        Dim failed As New List(Of String)
        For Each t As Type In GetType(DALVIVIO.FrmMain).Assembly.GetTypes().Where(Function(c) Not c.IsAbstract AndAlso
                (GetType(Form).IsAssignableFrom(c) OrElse GetType(UserControl).IsAssignableFrom(c) OrElse GetType(DevExpress.XtraReports.UI.XtraReport).IsAssignableFrom(c)))
            ' The shortest constructor, with a panel for a host window and defaults for the rest.
            Dim ctor As ConstructorInfo = t.GetConstructors().OrderBy(Function(c) c.GetParameters().Length).First()
            Dim args As Object() = ctor.GetParameters().Select(Function(p) If(p.ParameterType Is GetType(Control), New DALVIVIO.TelbeNexBaseForm,
                                                                              If(p.ParameterType.IsValueType, Activator.CreateInstance(p.ParameterType), Nothing))).ToArray()
            Try
                CType(ctor.Invoke(args), IDisposable).Dispose()
            Catch ex As TargetInvocationException
                failed.Add(t.Name & ": " & ex.InnerException.ToString())
            End Try
        Next
        Assert.Empty(failed)
    End Sub
End Class
