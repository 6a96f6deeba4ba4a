Imports System.Reflection
Imports Xunit

' The jobs of Form1, driven as the program starts it.
Public Class Form1Tests

    <Fact>
    Public Sub Load_StartsTheServer()
        Using P As New Started()
            Assert.Contains("XComm StartServer()", P.Lines())
        End Using
    End Sub

    ' The timer shows exactly one of SRV, WS and FAULT, and blanks the temperatures until an event.
    <Theory>
    <InlineData("ConnectSRV=True", "SRV")>
    <InlineData("ConnectWS=True", "WS")>
    <InlineData("ConnectSRV=True|ConnectWS=True", "SRV")>
    <InlineData("", "FAULT")>
    Public Sub Timer_ShowsOneConnectionLabel(Answers As String, Shown As String)
        ' Each answer becomes one line of the script Started writes; an empty string still yields
        ' one blank line, which gives the FAULT case.
        Using P As New Started(Answers.Split("|"c))
            Dim Labels = {P.Form.Label2, P.Form.Label3, P.Form.Label4}
            ' Waits for the timer to have run at least once, because no label is visible until
            ' then.
            Assert.True(P.Until(Function() Labels.Any(Function(L) L.Visible)))
            ' Exactly one label is visible, with the expected text; when both SRV and WS connect,
            ' SRV is the one shown.
            Assert.Equal({Shown}, Labels.Where(Function(L) L.Visible).Select(Function(L) L.Text))
            Assert.Equal("", P.Form.Label1.Text)
            Assert.Equal("", P.Form.Label5.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Button1", "XComm OH(1, 1, 3, 1, pippo)")>
    <InlineData("Scenario1ToolStripMenuItem", "XComm CommandScene(1, 2, 1, pippo)")>
    <InlineData("Scanario2ToolStripMenuItem", "XComm CommandScene(2, 2, 1, pippo)")>
    <InlineData("Scanario3ToolStripMenuItem", "XComm CommandScene(3, 2, 1, pippo)")>
    <InlineData("OffScenariToolStripMenuItem", "XComm CommandScene(0, 2, 1, pippo)")>
    <InlineData("Button2", "XComm StartServer()")>
    <InlineData("Button3", "XComm StartWorkstation()")>
    <InlineData("Button4", "XComm DOH(2, 1, 1, 1, pippo)")>
    <InlineData("Button5", "XComm DOH(2, 1, 1, 0, pippo)")>
    <InlineData("Button8", "XComm HP_SetOnOff(1, 30, 1, 1, 1, pippo)")>
    <InlineData("Button9", "XComm HP_SetOnOff(1, 30, 0, 1, 1, pippo)")>
    <InlineData("Button10", "XComm ReadLogCard(3, 1)")>
    Public Sub Click_SendsItsCommand(Control As String, Command As String)
        ' Started runs Load, which prints StartServer.
        Using P As New Started()
            ' Clearing here stops Load's StartServer line from making the Button2 case pass on its
            ' own.
            P.Clear()
            ' The controls are WithEvents members, which VB exposes as properties, so they are
            ' looked up as non-public instance properties.
            Dim Item = GetType(Form1).GetProperty(Control, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(P.Form)
            ' PerformClick is called by reflection because the items are either Buttons or
            ' ToolStripMenuItems, and the two have no common static type for it.
            Item.GetType().GetMethod("PerformClick").Invoke(Item, Nothing)
            Assert.Contains(Command, P.Lines())
        End Using
    End Sub

    <Fact>
    Public Sub WriteXml_SendsTheValue_ReadXml_ShowsTheAnswer()
        Using P As New Started("XML=21")
            ' The value is set before Clear, so only the two clicks' output is checked.
            P.Form.Txt_Value.Text = "7"
            P.Clear()
            P.Form.Button6.PerformClick()
            P.Form.Button7.PerformClick()
            ' The write sends the text box value, 7; the read sends * in the value position.
            Assert.Equal({"XComm XML(xml, C:\FileXML.xml, , , NomeValue, 7)", "XComm XML(xml, C:\FileXML.xml, , , NomeValue, *)"},
                         P.Lines().Where(Function(L) L.StartsWith("XComm XML(")))
            ' 21 comes from the script's XML=21 answer, not from the value written.
            Assert.Equal("21", P.Form.ReadXML.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HPReadLogCard_ListsReaderAndPocketEntries_ThenTheCount()
        ' The last line, with True, closes the list; the three entries before it produce the count
        ' of 3.
        Using P As New Started(
            "XCommRX|HPReadLogCard;1;2;42;7;0;10:15;01/02/2024;False;3;1|0|1|0",
            "XCommRX|HPReadLogCard;1;2;1234567;0;134;10:16;01/02/2024;False;3;1|0|1|0",
            "XCommRX|HPReadLogCard;1;2;9;0;128;10:17;01/02/2024;False;3;1|0|1|0",
            "XCommRX|HPReadLogCard;0;0;0;0;0;;;True;3;1|0|1|0")
            ' Card 1234567 is expected as 34567, its last five digits; status 134 gives Extract
            ' and 128 gives Present.
            Assert.Equal({
                "HomePLC 3 Master n.1 Node n.2 Reader Card n.    42  10:15  01/02/2024  Data  -> 7",
                "HomePLC 3 Master n.1 Node n.2 Pocket Card n. 34567  Extract 10:16  01/02/2024  Switch -> 1",
                "HomePLC 3 Master n.1 Node n.2 Pocket Card n.     9  Present 10:17  01/02/2024  Switch -> 0",
                "Numero Transizioni 3"}, P.ListLines(4))
        End Using
    End Sub

    ' Status And 112 picks the access text, Status And 7 the input, bit 128 a pocket entry.
    <Fact>
    Public Sub ReadLogCard_ListsAccessTextsInputsAndPockets_ThenTheCount()
        Dim Script As New List(Of String)
        ' Status And 112 gives 0, 16, 32 and so on up to 112, one step for each access text in the
        ' expected order; for example 51 And 112 = 48 gives the text for a guest in the room.
        For Each Status In {1, 18, 36, 51, 64, 80, 96, 112}
            Script.Add("XCommRX|ReadLogCard;42;" & Status & ";10:15;01/02/2024;False;3;1|0|1|0")
        Next
        ' 133 = 128 + 5 sets the pocket bit, and 133 And 112 = 0 gives the valid text.
        Script.Add("XCommRX|ReadLogCard;7;133;10:16;01/02/2024;False;3;1|0|1|0")
        ' 242 = 128 + 112 + 2, so it is a pocket entry with the password-error text.
        Script.Add("XCommRX|ReadLogCard;8;242;10:17;01/02/2024;False;3;1|0|1|0")
        Script.Add("XCommRX|ReadLogCard;0;0;;;True;3;1|0|1|0")
        Using P As New Started(Script.ToArray())
            ' Ten entries come before the closing True line, hence the count of 10.
            Assert.Equal({
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 100   Carta Valida - Accesso consentito",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 010   Carta Disabilitata - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 001   Carta fuori orario - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 000   Negato per cliente in camera - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 000   Carta scaduta - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 000   Disabilitata per il lettore - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 000   Errore codice impianto - Accesso Negato",
                "Ext.Reader Card n.    42  10:15  01/02/2024  Input -> 000   Errore Password - Accesso Negato",
                "Pocket B Card n.     7 Present 10:16  01/02/2024  Switch -> 1   Carta Valida - Accesso consentito",
                "Pocket A Card n.     8 Extract 10:17  01/02/2024  Switch -> 0   Errore Password - Accesso Negato",
                "Numero Transizioni 10"}, P.ListLines(11))
        End Using
    End Sub

    <Fact>
    Public Sub StatusTermoreg_ShowsTheTemperatures_AndTheWindows()
        Using P As New Started(
            "XCommRX|StatusTermoreg;21.5;20;21;16;5;30;10;0;0;2;1;3;1|0|1|0",
            "XCommRX|StatusTermoregB;19.5;20;21;16;5;30;10;0;0;2;1;3;1|0|1|0",
            "XCommRX|StatusTermoregHP;1;30;22.5;20;21;16;5;30;10;4;0;2;1;3;1|0|1|0")
            ' Waits for both the window state and the second temperature, whose events can land in
            ' either order.
            Assert.True(P.Until(Function() P.Form.OpenWin.Visible AndAlso P.Form.Label5.Text = "19.5"))
            ' Label1 comes from StatusTermoreg and Label6 from StatusTermoregHP, whose master 1
            ' and node 30 appear in Label7.
            Assert.Equal("21.5", P.Form.Label1.Text)
            Assert.Equal("From Building System", P.Form.Label8.Text)
            Assert.Equal("22.5", P.Form.Label6.Text)
            Assert.Equal("From Home Automation System - Master 1 Node 30", P.Form.Label7.Text)
            Assert.False(P.Form.CloseWin.Visible)
        End Using
        ' A fresh form with only the HP event, where 3 in place of 4 is expected to show CloseWin
        ' and hide OpenWin.
        Using P As New Started("XCommRX|StatusTermoregHP;1;30;22.5;20;21;16;5;30;10;3;0;2;1;3;1|0|1|0")
            Assert.True(P.Until(Function() P.Form.CloseWin.Visible))
            Assert.False(P.Form.OpenWin.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CardEvents_ListPassageInsertAndExtract()
        Using P As New Started(
            "XCommRX|ReadCard;1;42;2;31/12/2024;5;10:15;0;3;1|0|1|0",
            "XCommRX|InCard;1;2;5;43;1;31/12/2024;10:00;0;0;0;3;1|0|1|0",
            "XCommRX|OutCard;1;2;5;44;1;31/12/2024;10:00;0;0;0;3;1|0|1|0")
            ' The expected text differs for each event: passage, insert and extract, each naming
            ' its own card number.
            Assert.Equal({"Passaggio Card 42", "Insert Numero Card 43", "Extract Card 44"}, P.ListLines(3))
        End Using
    End Sub
End Class
