Imports Mono.Data.Sqlite

''' <summary>
''' The host program's part, and no more: it makes and opens its database, creates the licence
''' library's main, runs the start-up licence check and shows the host window with the two
''' registration menus.
''' </summary>
Module Program
    <STAThread>
    Sub Main(args As String())
        Dim folder As String = Application.StartupPath
        Directory.SetCurrentDirectory(folder)
        Dim database As String = Path.Combine(folder, "pms1.mdb")
        If Not File.Exists(database) Then
            Using db As New SqliteConnection("Data Source=" & database)
                db.Open()
                Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(folder, "pms1.sql")), db)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End If

        Dim operatorName As String = If(args.Length > 0, args(0), "admin")
        Dim con As New ADODB.Connection
        con.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=pms1.mdb;Persist Security Info=False;Jet OLEDB:Database Password=AAA", "", "", -1)
        Dim licence As New PmsGuidSourceNet4.main(con, operatorName)
        licence.JK_LoadMain(operatorName, con, True)

        Dim host As New Form With {.Text = "PMS host", .IsMdiContainer = True, .Width = 900, .Height = 650}
        Dim menu As New MenuStrip
        menu.Items.Add("Registration", Nothing, Sub() licence.ShowRegistrationForm(con, operatorName, host))
        menu.Items.Add("OTP registration", Nothing, Sub() licence.ShowAutoRegistrationForm(con, operatorName))
        host.MainMenuStrip = menu
        host.Controls.Add(menu)
        Application.Run(host)
    End Sub
End Module
