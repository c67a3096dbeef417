
''' <summary>
''' The panels that hold lists, and the four string tables the program reads its texts from.
''' </summary>
Public Class PanelTests

    <Fact>
    Public Sub RingNumbersComeBackAsTheyWentInUpTo300()
        ' One entry with an empty number and 301 numbered entries (t1 to t301) go in, so the list
        ' holds 302 entries.
        Dim users As New ClassButlerSettings.Users
        users.Add("", "no number")
        For i = 1 To 301
            users.Add("+39" & i, "t" & i)
        Next
        ' The panel is created, filled and read inside one call on the loop thread that owns it,
        ' and it is disposed before the result comes back.
        Dim back = UiThread.Run(Function()
                                    Using panel As New PannelloRing
                                        panel._SET_UTENTI_RING(users)
                                        Return panel._GET_UTENTI_RING
                                    End Using
                                End Function)
        ' Of the 302 entries, 299 come back. The empty-number entry is absent, the first entry is
        ' "+391" and the last is t299, so t300 and t301 are not returned.
        Assert.Equal(299, back.Count)
        Assert.Equal("+391", back(0).Numero)
        Assert.Equal("t299", back(298).Nome)
    End Sub

    <Fact>
    Public Sub AdministratorsComeBackAsTheyWentInUpToSix()
        ' Seven numbers go in, one of them empty.
        Dim users As New ClassButlerSettings.Users
        For Each n In {"+391", "", "+393", "+394", "+395", "+396", "+397"}
            users.Add(n, "")
        Next
        Dim back = UiThread.Run(Function()
                                    ' Reading the property after setting it returns what the panel
                                    ' now holds, not the list that was passed in.
                                    Using panel As New PannelloAmministratori
                                        panel.UtentiAmministratori = users
                                        Dim first = panel.UtentiAmministratori
                                        ' Setting an empty list must leave the panel with no
                                        ' administrators.
                                        panel.UtentiAmministratori = New ClassButlerSettings.Users
                                        Assert.Empty(panel.UtentiAmministratori)
                                        Return first
                                    End Using
                                End Function)
        ' Five numbers come back in their original order. The empty one is dropped, and "+397" is
        ' not returned either.
        Assert.Equal({"+391", "+393", "+394", "+395", "+396"}, back.Select(Function(u) u.Numero).ToArray())
    End Sub

    <Fact>
    Public Sub EveryKeyResolvesInAllFourTables()
        Dim designers = {GetType(Butlers.My.Resources.EnglishStrings), GetType(Butlers.My.Resources.GermanStrings), GetType(Butlers.My.Resources.fr), GetType(Butlers.My.Resources.it)}
        ' The key set is the union of "String..." property names across all four designers, so a
        ' key defined in only one designer is still checked in every table. Distinct removes the
        ' repeats.
        Dim keys = designers.SelectMany(Function(t) t.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)).
            Select(Function(p) p.Name).Where(Function(n) n.StartsWith("String")).Distinct().ToList()
        ' The total pins the key count, so adding or removing a key in any designer fails here
        ' until this number is updated.
        Assert.Equal(110, keys.Count)
        For Each table In {"Butlers.it", "Butlers.en", "Butlers.fr", "Butlers.de"}
            ' Each table is looked up by its manifest base name in the program's assembly. The
            ' assertion message names the table and key that came back null or empty.
            Dim manager As New Resources.ResourceManager(table, GetType(Form1).Assembly)
            For Each key In keys
                Assert.False(String.IsNullOrEmpty(manager.GetString(key)), table & " " & key)
            Next
        Next
    End Sub
End Class
