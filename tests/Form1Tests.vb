Imports System.Diagnostics
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Tests Form1 by driving its controls by name: the constructor sets an invariant culture and shows
''' a fresh form for each test, and xUnit disposes it afterwards. Convert types centimetres, sets
''' dpi and clicks Button1, and the tests read the unit fields back as text. One test instead starts
''' the built executable under mono and checks that it keeps running.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        ' With the invariant culture, "2.54" parses and results format with a dot on any machine
        ' locale.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Field(name As String) As Control
        ' Searches only the form's direct child controls by name.
        Return form.Controls(name)
    End Function

    Private Sub Convert(centimetres As String, dpi As Decimal)
        Field("cm").Text = centimetres
        CType(Field("dpi"), NumericUpDown).Value = dpi
        CType(Field("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartKeepsTheWindowOpen()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Using program = Process.Start("mono", """" & exe & """")
            Try
                ' WaitForExit returns True if the process ended within 4000 ms, so False means it
                ' is still running.
                Assert.False(program.WaitForExit(4000), "the program ended at its start")
            Finally
                ' Kill throws on a process that has already exited.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ConvertFillsEveryUnit()
        ' 2.54 cm is one inch, so at 96 dpi the fields read 25.4 mm, 1, 72 pt, 6 pc and 96 px.
        Convert("2.54", 96)
        Assert.Equal("25.4", Field("mm").Text)
        Assert.Equal("1", Field("palce").Text)
        Assert.Equal("72", Field("pt").Text)
        Assert.Equal("6", Field("pc").Text)
        Assert.Equal("96", Field("px").Text)

        Convert("5", 300)
        ' 5 / 2.54 × 300 ≈ 590.551181102362 px, compared to 9 decimal places.
        Assert.Equal(590.551181102362, Double.Parse(Field("px").Text), 9)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFieldsAndResetsDpi()
        Convert("2.54", 300)
        CType(Field("Button2"), Button).PerformClick()
        For Each name In {"cm", "mm", "palce", "pc", "pt", "px"}
            Assert.Equal("", Field(name).Text)
        Next
        Assert.Equal(96D, CType(Field("dpi"), NumericUpDown).Value)
    End Sub

    <Fact>
    Public Sub ConvertWithEmptyCentimetresAsksForANumber()
        Dim asked As Form = Nothing
        ' If the prompt is modal, it blocks PerformClick. This timer ticks on the UI thread
        ' meanwhile, records any open form other than the test form, and closes it.
        Dim closer As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open IsNot form Then asked = open
                                    Next
                                    If asked IsNot Nothing Then closer.Stop() : asked.Close()
                                End Sub
        closer.Start()
        Convert("", 96)
        Assert.NotNull(asked)
    End Sub
End Class
