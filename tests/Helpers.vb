Imports System.Configuration
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program's setting at the database named in its own evroNor.exe.config, lays the
''' Categories table anew, and answers the message boxes that a form raises.
''' </summary>
Public Module Helpers
    Public ReadOnly ConnectionString As String = CType(ConfigurationManager.OpenExeConfiguration(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "evroNor.exe")).GetSection("applicationSettings/evroNor.My.MySettings"), ClientSettingsSection).Settings.Get("NORTHWNDConnectionString").Value.ValueXml.InnerText

    Public Sub ResetDatabase(Optional ByVal extraSql As String = "")
        evroNor.My.MySettings.Default("NORTHWNDConnectionString") = ConnectionString
        Using connection As New Npgsql.NpgsqlConnection(ConnectionString)
            connection.Open()
            Dim sql As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "northwnd.sql"))
            Using command As New Npgsql.NpgsqlCommand(sql & extraSql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Function Names() As List(Of String)
        Dim result As New List(Of String)
        Using connection As New Npgsql.NpgsqlConnection(ConnectionString)
            connection.Open()
            Using reader = New Npgsql.NpgsqlCommand("SELECT CategoryName FROM Categories ORDER BY CategoryID", connection).ExecuteReader()
                While reader.Read()
                    result.Add(reader.GetString(0))
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Clicks the named button of form and answers each message box that it raises; returns their texts.
    ''' </summary>
    Public Function Click(ByVal form As Form, ByVal button As String, Optional ByVal answerButton As String = "OK") As List(Of String)
        Return Answer(answerButton, AddressOf CType(form.Controls.Find(button, True)(0), Button).PerformClick)
    End Function

    ''' <summary>
    ''' Shows form, by default a new Form1, answering OK to each message box that its Load raises.
    ''' </summary>
    Public Function OpenForm(Optional ByVal form As evroNor.Form1 = Nothing, Optional ByVal shown As List(Of String) = Nothing) As evroNor.Form1
        form = If(form, New evroNor.Form1)
        Dim messages As List(Of String) = Answer("OK", AddressOf form.Show)
        shown?.AddRange(messages)
        Return form
    End Function

    ''' <summary>
    ''' Runs action while a timer presses the button named answerButton on each message box that
    ''' appears; returns the texts of the boxes answered.
    ''' </summary>
    Private Function Answer(ByVal answerButton As String, ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso answered.Add(box) Then
                        shown.Add(text.GetValue(box))
                        CType(box.Controls.Cast(Of Control).First(Function(c) c.Text = answerButton), Button).PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function
End Module
