Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's windows as a user reaches them from the main window, one test at a time.</summary>
Public MustInherit Class FormTestBase
    Implements IDisposable

    ''' <summary>
    ''' Single throws unless exactly one button has this exact caption, so a renamed or duplicated
    ''' caption fails the test here. The form is returned so calls can be chained.
    ''' </summary>
    Protected Shared Function ClickButton(ByVal form As Form, ByVal text As String) As Form
        form.Controls.OfType(Of Button)().Single(Function(b) b.Text = text).PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Each call shows a new main window and clicks it. Single then requires exactly one open form
    ''' of type T, so a click that opened a second copy would fail here.
    ''' </summary>
    Protected Shared Function OpenFromMainWindow(Of T As Form)(ByVal buttonText As String) As T
        Dim main As New WindowsApplication1.Form1()
        main.Show()
        ClickButton(main, buttonText)
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray takes a snapshot first, because each Close removes that form from OpenForms
        ' while the loop runs. This leaves every test starting with no windows open.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Close()
        Next
    End Sub
End Class

Public Class FlightLogTests
    Inherits FormTestBase

    ''' <summary>A fresh db1.mdb beside the program, made from stubs/db1.sql, holding two flights.</summary>
    Public Sub New()
        ' Deleting and rebuilding the file gives each test the same two rows, whatever an earlier
        ' test saved. File.Delete does nothing when the file is absent.
        Dim db As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db1.mdb")
        File.Delete(db)
        Using connection As New SqliteConnection("Data Source=" & db)
            connection.Open()
            Using create As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db1.sql")), connection)
                create.ExecuteNonQuery()
            End Using
            ' Each array's values follow the order of names below: start, end, date, time, craft,
            ' day hours, night hours.
            For Each flight As Object() In {New Object() {"EGLL", "KJFK", #11/2/2026#, "09:15", "B744", 6.5, 1.9},
                                            New Object() {"KJFK", "KBOS", #11/3/2026#, "12:00", "A320", 1.2, 0.0}}
                ' The one date and time fill both start and end. Total_Hours is day plus night, so
                ' the first flight stores 6.5 + 1.9 = 8.4.
                Using insert As New SqliteCommand("INSERT INTO Logger (s_icao, e_icao, s_date, e_date, s_time, e_time, craft, airline, info, Day_Hours, Night_Hours, Total_Hours) " &
                                                  "VALUES (@s_icao, @e_icao, @date, @date, @time, @time, @craft, 'Speedbird', NULL, @day, @night, @day + @night)", connection)
                    Dim names As String() = {"@s_icao", "@e_icao", "@date", "@time", "@craft", "@day", "@night"}
                    For i As Integer = 0 To names.Length - 1
                        insert.Parameters.AddWithValue(names(i), flight(i))
                    Next
                    insert.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Shared Function Grid(ByVal form As Form) As DataGridView
        Return form.Controls.OfType(Of DataGridView)().Single()
    End Function

    Private Shared Function StoredFirstStart() As String
        Dim stored As New WindowsApplication1.DataSet1()
        ' A fresh DataSet filled through the table adapter sees only what reached the database,
        ' never the unsaved grid.
        Call New WindowsApplication1.DataSet1TableAdapters.LoggerTableAdapter().Fill(stored.Logger)
        Return CStr(stored.Logger.Rows(0)("s_icao"))
    End Function

    ''' <summary>Form5 opened from the main window, the first flight's start changed in the grid and not saved.</summary>
    Private Shared Function FlightLogWithAnEditedStart() As Form
        Dim form As Form = OpenFromMainWindow(Of WindowsApplication1.Form5)("View Flight Log")
        ' Column 1 holds s_icao, so this changes the first flight's start in the grid only.
        Grid(form).Rows(0).Cells(1).Value = "LFPG"
        Return form
    End Function

    <Fact>
    Public Sub ViewFlightLogFillsTheGridWithTheStoredFlights()
        Dim log As DataGridView = Grid(OpenFromMainWindow(Of WindowsApplication1.Form5)("View Flight Log"))

        ' Checks the rows in insertion order, EGLL then KJFK.
        Assert.Equal({"EGLL", "KJFK"}, log.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)))
        Assert.Equal(#11/3/2026#, log.Rows(1).Cells(3).Value)
        ' Column 12 is Total_Hours. The check allows 6 decimal places because 6.5 + 1.9 is a
        ' floating-point sum.
        Assert.Equal(8.4, CDbl(log.Rows(0).Cells(12).Value), 6)
    End Sub

    <Fact>
    Public Sub SaveAllChangesWritesAnEditedCellToTheDatabase()
        Dim form As Form = FlightLogWithAnEditedStart()

        ClickButton(form, "Save All Changes")

        Assert.Equal("LFPG", StoredFirstStart())
    End Sub

    <Fact>
    Public Sub RefreshDiscardsAnUnsavedEdit()
        Dim form As Form = FlightLogWithAnEditedStart()

        ClickButton(form, "Refresh")

        Assert.Equal("EGLL", CStr(Grid(form).Rows(0).Cells(1).Value))
        ' The database keeps the original start too, since nothing was saved.
        Assert.Equal("EGLL", StoredFirstStart())
    End Sub
End Class
