''' <summary>
''' Checks what the program shows once started. The raffle theme menu lists the Golf folder, ends
''' with DIY Theme and holds Halloween once. The members and reverse raffle theme menus have the
''' same item count. The newest version line in the audit log records a start, and the animation
''' form is visible.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithThemeMenusAndAuditHeader()
        UiThread.Run(Sub()
                         UiThread.StartProgram()
                         Dim names = UiThread.Main.RaffleThemeMenu.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToList()
                         Assert.Contains("Golf", names)
                         Assert.Equal("DIY Theme", names.Last())
                         Assert.Equal(1, names.Where(Function(n) n = "Halloween").Count())
                         Assert.Equal(names.Count, UiThread.Main.MembersDrawThemeMenu.DropDownItems.Count)
                         Assert.Equal(names.Count, UiThread.Main.ReverseRaffleThemeMenu.DropDownItems.Count)
                         Dim log = File.ReadAllLines(UiThread.Main.auditlog.Replace("\", "/"))
                         ' Only the last version line is checked, since the log may hold lines
                         ' from earlier starts.
                         Assert.Contains("Started at", log.Last(Function(l) l.StartsWith("Club Raffle Version:")))
                         Assert.True(ClubRaffle.My.MyProject.Forms.frmAnnimation.Visible)
                     End Sub)
    End Sub

End Class
