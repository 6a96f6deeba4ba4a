Public Class Form1
    ''' <summary>
    ''' Latest temperature from the StatusTermoreg event; it is only copied to Label1 on the next
    ''' Timer1 tick, not when the event arrives.
    ''' </summary>
    Private TempAttuale As String
    ''' <summary>
    ''' Latest temperature from the StatusTermoregB event, shown in Label5 on each Timer1 tick.
    ''' </summary>
    Private TempAttuale2 As String
    ''' <summary>
    ''' Running count of log-card transitions. XCommNet1_HPReadLogCard and XCommNet1_ReadLogCard
    ''' both add to it, and either one prints and resets it when an EndCard event arrives.
    ''' </summary>
    Private CountCard As Long
    ''' <summary>
    ''' Refreshes the cached temperatures and the connection indicator on each timer tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Label1.Text = TempAttuale
        Label5.Text = TempAttuale2

        ' All three indicators are hidden first so that exactly one of them ends up visible after
        ' the checks below.
        Label2.Visible = False
        Label3.Visible = False
        Label4.Visible = False

        ' ConnectSRV is checked before ConnectWS, so Label2 wins when both are true. Label4 is
        ' shown only when neither is true.
        If XCommNet1.ConnectSRV Then

            Label2.Visible = True
        Else
            If XCommNet1.ConnectWS Then

                Label3.Visible = True
            Else

                Label4.Visible = True
            End If
        End If



    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends an OH command through the XCommNet1 control. Every command in this form passes
        ' "pippo" as its last argument.
        XCommNet1.OH("1", 1, 3, 1, "pippo")

    End Sub

    Private Sub Scenario1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scenario1ToolStripMenuItem.Click


        ' The scenario menu items call CommandScene with only the first argument changed: 1, 2 and
        ' 3 for the scenarios, and 0 for the off item.
        XCommNet1.CommandScene(1, 2, 1, "pippo")

    End Sub

    Private Sub Scanario2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scanario2ToolStripMenuItem.Click
        XCommNet1.CommandScene(2, 2, 1, "pippo")

    End Sub

    Private Sub Scanario3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Scanario3ToolStripMenuItem.Click

        XCommNet1.CommandScene(3, 2, 1, "pippo")

    End Sub

    Private Sub OffScenariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffScenariToolStripMenuItem.Click
        XCommNet1.CommandScene(0, 2, 1, "pippo")

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Starts the control in server mode as soon as the form loads. Button2 makes the same call
        ' again on demand.
        XCommNet1.StartServer()


    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        XCommNet1.StartServer()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Starts the control in workstation mode instead. The Timer1 tick shows which of the two
        ' connections is active.
        XCommNet1.StartWorkstation()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Button4 and Button5 send the same DOH command and differ only in the fourth argument,
        ' "1" here and "0" there.
        XCommNet1.DOH(2, 1, 1, "1", "pippo")

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        XCommNet1.DOH(2, 1, 1, "0", "pippo")

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Writes the name/value pair from the two text boxes through the control's XML call, using
        ' the fixed file path.
        XCommNet1.XML("xml", "C:\FileXML.xml", "", "", Txt_NomeValue.Text, Txt_Value.Text)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Label 11 da xComm
        ReadXML.Text = XCommNet1.XML("xml", "C:\FileXML.xml", "", "", Txt_NomeValue.Text, "*")


    End Sub

    ''' <summary>
    ''' Formats one log-card record from the home automation system. When EndCard is true, it prints
    ''' the transition total instead.
    ''' </summary>
    Private Sub XCommNet1_HPReadLogCard(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.HPReadLogCardEventArgs) Handles XCommNet1.HPReadLogCard
        'evento transizione

        Dim TipoT As String
        Dim Switch As String


        If e.EndCard = False Then
            CountCard = CountCard + 1

            ' Status bit 128 chooses the layout. When it is clear, the record is a reader card
            ' with a Data field; when it is set, it is a pocket card with present/extract and
            ' switch state.
            If (e.Status And 128) = 0 Then
                ' The card number is padded to five characters: Str(42) gives " 42", Trim gives
                ' "42", and Right("     42", 5) gives "   42". Numbers longer than five digits
                ' keep only their last five.
                ListBox1.Items.Add("HomePLC " + Trim(e.V_Address) + " Master n." + Trim(e.Master) + " Node n." + Trim(e.Slave) + " Reader Card n. " + Microsoft.VisualBasic.Right("     " + Trim(Str(e.Card)), 5) + "  " + e.xHour + "  " + e.XDate + "  Data  -> " + Trim(e.data))
            Else
                ' For pocket cards, bit 2 clear means Present and set means Extract. Bit 4 gives
                ' the switch value "0" or "1".
                If (e.Status And 2) = 0 Then
                    TipoT = " Present"
                Else
                    TipoT = " Extract"
                End If

                If (e.Status And 4) = 0 Then
                    Switch = "0"
                Else
                    Switch = "1"
                End If
                ListBox1.Items.Add("HomePLC " + Trim(e.V_Address) + " Master n." + Trim(e.Master) + " Node n." + Trim(e.Slave) + " Pocket Card n. " + Microsoft.VisualBasic.Right("     " + Trim(Str(e.Card)), 5) + " " + TipoT + " " + e.xHour + "  " + e.XDate + "  Switch -> " + Switch)

            End If
        Else
            ' EndCard marks the end of a batch. The count shown covers the records since the last
            ' EndCard from either log handler, and resetting it here starts the next batch at
            ' zero.
            ListBox1.Items.Add("Numero Transizioni " + Trim(Str(CountCard)))
            CountCard = 0

        End If
    End Sub


    Private Sub XCommNet1_ReadLogCard(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.ReadLogCardEventArgs) Handles XCommNet1.ReadLogCard
        'evento transizione
        ' Si tratta di vecchio termoreg

        Dim TipoT As String
        Dim Orig As String
        Dim Errcode As String
        Dim Switch As String
        Dim Tasca As String

        ' Any runtime error while formatting skips to the next statement instead of stopping the
        ' handler.
        On Error Resume Next

        If e.EndCard = False Then

            CountCard = CountCard + 1

            Errcode = ""

            ' Bits 16, 32 and 64 form a three-bit access result from 0 to 112 in steps of 16, and
            ' each value maps to one message. For example, Status 35 gives 35 And 112 = 32, which
            ' is "fuori orario".
            If (e.Status And 112) = 0 Then
                Errcode = "Carta Valida - Accesso consentito"
            End If
            If (e.Status And 112) = 16 Then
                Errcode = "Carta Disabilitata - Accesso Negato"
            End If
            If (e.Status And 112) = 32 Then
                Errcode = "Carta fuori orario - Accesso Negato"
            End If
            If (e.Status And 112) = 48 Then
                Errcode = "Negato per cliente in camera - Accesso Negato"
            End If
            If (e.Status And 112) = 64 Then
                Errcode = "Carta scaduta - Accesso Negato"
            End If
            If (e.Status And 112) = 80 Then
                Errcode = "Disabilitata per il lettore - Accesso Negato"
            End If
            If (e.Status And 112) = 96 Then
                Errcode = "Errore codice impianto - Accesso Negato"
            End If
            If (e.Status And 112) = 112 Then
                Errcode = "Errore Password - Accesso Negato"
            End If

            ' For reader cards, the low three bits mark the input in Orig. Exactly one of bits 1,
            ' 2 or 4 sets the matching digit. Any other combination leaves "000", so Status 35 (35
            ' And 7 = 3) prints "000".
            If (e.Status And 128) = 0 Then
                Orig = "000"
                If (e.Status And 7) = 1 Then
                    Mid(Orig, 1, 1) = "1"
                End If

                If (e.Status And 7) = 2 Then
                    Mid(Orig, 2, 1) = "1"
                End If

                If (e.Status And 7) = 4 Then
                    Mid(Orig, 3, 1) = "1"
                End If
                ListBox1.Items.Add("Ext.Reader Card n. " + Microsoft.VisualBasic.Right("     " + Trim(Str(e.Card)), 5) + "  " + e.xHour + "  " + e.xDate + "  Input -> " + Orig + "   " + Errcode)

            Else
                ' For pocket cards, bit 1 chooses pocket A or B, bit 2 chooses Present or Extract,
                ' and bit 4 gives the switch. The access message from bits 16 to 64 is appended as
                ' well.
                If (e.Status And 1) = 0 Then
                    Tasca = "A"
                Else
                    Tasca = "B"
                End If
                If (e.Status And 2) = 0 Then
                    TipoT = "Present"
                Else
                    TipoT = "Extract"
                End If
                If (e.Status And 4) = 0 Then
                    Switch = "0"
                Else
                    Switch = "1"
                End If
                ListBox1.Items.Add("Pocket " + Tasca + " Card n. " + Microsoft.VisualBasic.Right("     " + Trim(Str(e.Card)), 5) + " " + TipoT + " " + e.xHour + "  " + e.xDate + "  Switch -> " + Switch + "   " + Errcode)

            End If


        Else
            ListBox1.Items.Add("Numero Transizioni " + Trim(Str(CountCard)))
            CountCard = 0

        End If

        Exit Sub

    End Sub

    Private Sub XCommNet1_StatusTermoreg(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.StatusTermoregEventArgs) Handles XCommNet1.StatusTermoreg

        'funzione vecchio termoreg
        TempAttuale = e.TempActual
        ' Label8 is updated at once, but the temperature itself waits for the next Timer1 tick.
        Label8.Text = "From Building System"

    End Sub
    Private Sub XCommNet1_StatusTermoregB(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.StatusTermoregBEventArgs) Handles XCommNet1.StatusTermoregB
        'funzione vecchio termoreg
        TempAttuale2 = e.TempActual
    End Sub


    Private Sub XCommNet1_StatusTermoregHP(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.StatusTermoregHPEventArgs) Handles XCommNet1.StatusTermoregHP

        'funzione nuovo termoreg
        Label6.Text = e.TempActual
        Label7.Text = "From Home Automation System - Master " & e.MasterIO & " Node " & e.SlaveIO
        ' Bit 4 of FanFunction drives two complementary indicators. Nonzero makes OpenWin visible
        ' and CloseWin hidden, and zero does the reverse.
        OpenWin.Visible = (e.FanFunction And 4)
        CloseWin.Visible = Not CBool(e.FanFunction And 4)
    End Sub

    Private Sub XCommNet1_ReadCard(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.ReadCardEventArgs) Handles XCommNet1.ReadCard
        'Evento Lettore Carta
        ListBox1.Items.Add("Passaggio Card " & e.Card)

    End Sub

    Private Sub XCommNet1_InCard(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.InCardEventArgs) Handles XCommNet1.InCard
        'Evento Inserimento Carta
        ListBox1.Items.Add("Insert Numero Card " & e.NumCard)

    End Sub

    Private Sub XCommNet1_OutCard(ByVal Sender As Object, ByVal e As XC_Class.XCommNet.OutCardEventArgs) Handles XCommNet1.OutCard
        'Evento Estrazione Carta
        ListBox1.Items.Add("Extract Card " & e.NumCard)

    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Button8 and Button9 send HP_SetOnOff with identical arguments except the third, 1 here
        ' and 0 in Button9.
        XCommNet1.HP_SetOnOff(1, 30, 1, 1, 1, "pippo")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        XCommNet1.HP_SetOnOff(1, 30, 0, 1, 1, "pippo")

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        ' Requests the card log. The results arrive through the ReadLogCard or HPReadLogCard
        ' events, which fill ListBox1.
        XCommNet1.Read_LogCard(3, 1)
    End Sub


    Private Sub XCommNet1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XCommNet1.Load

    End Sub
End Class
