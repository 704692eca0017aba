''' <summary>
''' Drives the real SendFax form as the program builds it, with a fax-client folder of the test's
''' own in SFCS_FOLDER. A timer records the text of each message box and closes it.
''' </summary>
Public Class SendFaxTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random folder under the temp path, and Dispose deletes it,
    ''' so no mission file or script carries over from one test to the next.
    ''' </summary>
    Private ReadOnly m_folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly m_messages As New List(Of String)
    ''' <summary>
    ''' A Forms timer's Tick is dispatched by the message loop, so it also fires while a modal
    ''' message box runs its own loop; that is how a box shown during the constructor or a button
    ''' click gets recorded and closed.
    ''' </summary>
    Private WithEvents m_closer As New Timer With {.Interval = 50}
    Private m_form As Global.SendFax.SendFax

    ''' <summary>
    ''' The SEND folder, service.run and SFCS_FOLDER must all be in place before New, since the
    ''' stopped-service warning appears while the form is being built.
    ''' </summary>
    Private Function OpenForm(Optional ByVal serviceRunning As Boolean = True) As Global.SendFax.SendFax
        Directory.CreateDirectory(Path.Combine(m_folder, "SEND"))
        ' Without service.run, AxSFCSEnv.CheckServiceStatus returns 0, which the form reports as a
        ' stopped service.
        If serviceRunning Then File.WriteAllText(Path.Combine(m_folder, "service.run"), "")
        Environment.SetEnvironmentVariable("SFCS_FOLDER", m_folder)
        ' Started before the form is built so a box shown during start-up is caught too.
        m_closer.Start()
        m_form = New Global.SendFax.SendFax()
        m_form.Show()
        Return m_form
    End Function

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs) Handles m_closer.Tick
        ' ToList copies the list first, because closing a form changes Application.OpenForms
        ' during the loop.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The type name and the private field msgbox_text belong to the WinForms
            ' implementation in use; if that implementation names them differently, GetField
            ' returns Nothing and the GetValue call throws.
            If box.GetType().Name = "MessageBoxForm" Then
                m_messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    ''' <summary>Moves the spin beside the recipient number to number, as a click on it ends.</summary>
    Private Shared Sub Spin(ByVal form As Global.SendFax.SendFax, ByVal number As Integer)
        ' OnScroll is protected, so it is invoked by reflection; setting Value alone raises
        ' ValueChanged but not Scroll, and the form reacts to Scroll.
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.VScrollSENDNUM, {New ScrollEventArgs(ScrollEventType.EndScroll, number)})
    End Sub

    Private Function MissionFiles() As String()
        Return Directory.GetFiles(Path.Combine(m_folder, "SEND"))
    End Function

    ''' <summary>
    ''' Delete with True removes SEND, service.run and any mission or script files along with the
    ''' folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_closer.Stop()
        If m_form IsNot Nothing Then m_form.Dispose()
        Directory.Delete(m_folder, True)
    End Sub

    <Fact>
    Public Sub StartShowsRecipientOneAndTheCurrentTime()
        ' The clock can cross a minute while the form opens, so the shown time may match either
        ' reading: at 12:59:59 and 13:00:00, the two strings differ in their last four digits.
        Dim before As Date = Now
        Dim form = OpenForm()
        Dim after As Date = Now

        Assert.Empty(m_messages)
        Assert.True(form.Visible)
        Assert.Equal("1", form.TextSENDNUM.Text)
        Assert.Equal("様", form.ComboTITLE.Text)
        For Each list In {form.ComboC_FONTNAME, form.ComboC_FONTSIZE, form.ComboUSERPOS, form.ComboUSERINFO, form.ComboO_LINE, form.ComboO_PRI}
            Assert.Equal(0, list.SelectedIndex)
        Next
        Dim shown As String = form.TextO_C_SETYEAR.Text & form.TextO_C_SETMONTH.Text & form.TextO_C_SETDAY.Text & form.TextO_C_SETHOUR.Text & form.TextO_C_SETMINUTE.Text
        Assert.Contains(shown, {before.ToString("yyyyMMddHHmm"), after.ToString("yyyyMMddHHmm")})
        ' Child index 0 is the front of the z-order, so the send page is the one shown at start.
        Assert.Equal(0, form.Controls.GetChildIndex(form.FrameSEND))
    End Sub

    <Fact>
    Public Sub StartWithTheServiceStoppedWarnsAndOpens()
        Dim form = OpenForm(serviceRunning:=False)

        ' The expected text must match the box exactly, including vbCrLf.
        Assert.Equal({"STARFAX が動作していないので、" & vbCrLf & "送信命令ファイルを作成しても、実際に送信動作は行われません。"}, m_messages)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub EachPageButtonBringsItsPageToTheFront()
        Dim form = OpenForm()

        For Each page In {(form.OptionDOC, form.FrameDOC), (form.OptionCOVER, form.FrameCOVER), (form.OptionUSER, form.FrameUSER), (form.OptionOTHERS, form.FrameOTHERS), (form.OptionSEND, form.FrameSEND)}
            ' Checking a button raises its change handler synchronously, so the frame is already
            ' in front when the next line runs.
            page.Item1.Checked = True
            Assert.Equal(0, form.Controls.GetChildIndex(page.Item2))
        Next
    End Sub

    <Fact>
    Public Sub EachRecipientKeepsItsOwnEntries()
        Dim form = OpenForm()
        form.TextFAX.Text = "0311111111"
        form.TextCOMPANY.Text = "会社A"
        form.ComboTITLE.Text = "御中"

        ' Leaving recipient 1 must store its entries; recipient 2 then starts blank, with the
        ' title reset to 様.
        Spin(form, 2)
        Assert.Equal("2", form.TextSENDNUM.Text)
        Assert.Equal("", form.TextFAX.Text)
        Assert.Equal("", form.TextCOMPANY.Text)
        Assert.Equal("様", form.ComboTITLE.Text)
        form.TextFAX.Text = "0622222222"

        Spin(form, 1)
        Assert.Equal("0311111111", form.TextFAX.Text)
        Assert.Equal("会社A", form.TextCOMPANY.Text)
        Assert.Equal("御中", form.ComboTITLE.Text)

        Spin(form, 2)
        Assert.Equal("0622222222", form.TextFAX.Text)

        ' A number typed into the box switches recipients as the spin does.
        form.TextFAX.Text = "0633333333"
        ' Setting Text raises TextChanged at once, so the switch of recipient is complete when the
        ' Assert runs.
        form.TextSENDNUM.Text = "1"
        Assert.Equal("0311111111", form.TextFAX.Text)
        form.TextSENDNUM.Text = "2"
        Assert.Equal("0633333333", form.TextFAX.Text)
    End Sub

    <Fact>
    Public Sub SendWritesOneMissionFileWithEveryEnteredValue()
        Dim form = OpenForm()
        form.TextFAX.Text = "0311111111"
        form.TextNAME.Text = "山田"
        Spin(form, 2)
        form.TextFAX.Text = "0622222222"
        form.ComboTITLE.Text = "殿"
        form.TextDOC1.Text = "/docs/a.tif"
        form.TextDOC3.Text = "/docs/c.tif"
        form.TextCOVER.Text = "/docs/cover.txt"
        form.ComboC_FONTNAME.SelectedIndex = 2
        form.ComboC_FONTSIZE.SelectedIndex = 3
        form.ComboUSERPOS.SelectedIndex = 1
        form.ComboUSERINFO.SelectedIndex = 2
        form.TextUSERID.Text = "0399998888"
        form.ComboO_LINE.SelectedIndex = 3
        form.ComboO_PRI.SelectedIndex = 4
        form.CheckO_CHOICETIME.Checked = True
        form.TextO_C_SETYEAR.Text = "2027"
        form.TextO_C_SETMONTH.Text = "1"
        form.TextO_C_SETDAY.Text = "2"
        form.TextO_C_SETHOUR.Text = "3"
        form.TextO_C_SETMINUTE.Text = "4"

        form.CommandOK.PerformClick()

        Assert.Equal({"送信命令ファイルを作成しました。"}, m_messages)
        Dim mission As String() = File.ReadAllLines(Assert.Single(MissionFiles()))
        ' The expected values depend on the form's lists: font index 2 gives ＭＳ 明朝, size index 3
        ' gives 10 and info index 2 gives 1,%n %t. The time 2027-1-2 3:04 becomes 20270102030400,
        ' with every part zero-padded and seconds 00. DOC3 is written as Doc2, so empty document
        ' boxes are skipped and the rest renumbered. Line, priority and time repeat for each
        ' recipient.
        For Each line In {"CoverName=/docs/cover.txt", "FontName=ＭＳ 明朝", "FontSize=10", "UserInfo=1,%n %t", "UserID=0399998888",
                          "Send1.Fax=0311111111", "Send1.Name=山田", "Send1.Title=様", "Send1.Line=3", "Send1.Priority=4", "Send1.Time=20270102030400",
                          "Send2.Fax=0622222222", "Send2.Title=殿", "Send2.Line=3", "Send2.Priority=4", "Send2.Time=20270102030400",
                          "Doc1=/docs/a.tif", "Doc2=/docs/c.tif"}
            Assert.Contains(line, mission)
        Next
        ' Only two recipients and two documents were entered, so no third entry of either kind may
        ' appear.
        Assert.DoesNotContain(mission, Function(l) l.StartsWith("Send3.") OrElse l.StartsWith("Doc3="))
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenPathIntoItsBox()
        Dim form = OpenForm()
        Dim answer As String = Path.Combine(m_folder, "answer")
        ' A script named zenity, placed first on PATH, prints the contents of answer, so any
        ' zenity run during a click returns the path written there, with its trailing newline.
        Dim zenity As String = Path.Combine(m_folder, "zenity")
        File.WriteAllText(zenity, "#!/bin/sh" & vbLf & "cat '" & answer & "'" & vbLf)
        Process.Start("chmod", "+x " & zenity).WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", m_folder & ":" & searchPath)
        Try
            File.WriteAllText(answer, "/d/原稿.tif" & vbLf)
            form.OptionDOC.Checked = True
            form.CommandBRODOC1.PerformClick()
            ' A longer path than the one before must fit as well.
            File.WriteAllText(answer, "/documents/fax/covers/送付状-" & New String("x"c, 100) & ".txt" & vbLf)
            form.OptionCOVER.Checked = True
            form.CommandBROCOVER.PerformClick()
        Finally
            ' PATH is restored in Finally so that a failed click does not leave the script on PATH
            ' for later tests.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try

        Assert.Equal("/d/原稿.tif", form.TextDOC1.Text)
        Assert.Equal("/documents/fax/covers/送付状-" & New String("x"c, 100) & ".txt", form.TextCOVER.Text)
    End Sub

    <Fact>
    Public Sub SendWithMissingPartsShowsTheErrorAndWritesNoFile()
        Dim form = OpenForm()
        form.TextDOC1.Text = "/docs/a.tif"
        ' No fax number means no recipient is added, so MakeSendMissionEx returns 101.
        form.CommandOK.PerformClick()

        form.TextFAX.Text = "0311111111"
        form.TextDOC1.Text = ""
        ' A recipient but neither a document nor a cover gives 104.
        form.CommandOK.PerformClick()

        form.TextDOC1.Text = "/docs/a.tif"
        Directory.Delete(Path.Combine(m_folder, "SEND"))
        ' With SEND deleted, MakeSendMissionEx returns 1 before it writes anything.
        form.CommandOK.PerformClick()

        Assert.Equal({"パラメータエラー: 相手先数の指定が 0 です。", "パラメータエラー: 送信原稿ファイル、送付状ファイルが、ともに指定されていません。", "送信命令フォルダが存在しません"}, m_messages)
        ' SEND is recreated only so MissionFiles can list it; finding it empty shows that none of
        ' the three attempts wrote a file.
        Directory.CreateDirectory(Path.Combine(m_folder, "SEND"))
        Assert.Empty(MissionFiles())
    End Sub

    <Fact>
    Public Sub SendTimeFieldsFallBackWhenOutOfRangeEmptyOrNotANumber()
        Dim form = OpenForm()
        ' Each tuple holds a box, the typed text and the text expected afterwards. Year, month and
        ' day out of 1-9999, 1-12 and 1-31 fall back to 1; hour and minute out of 0-23 and 0-59
        ' fall back to 0. Minute 59, the highest in range, is kept.
        For Each field In {(form.TextO_C_SETYEAR, "0", "1"), (form.TextO_C_SETYEAR, "10000", "1"), (form.TextO_C_SETYEAR, "", "1"), (form.TextO_C_SETYEAR, "2027x", "1"),
                           (form.TextO_C_SETMONTH, "13", "1"), (form.TextO_C_SETMONTH, "", "1"), (form.TextO_C_SETMONTH, "x", "1"),
                           (form.TextO_C_SETDAY, "32", "1"), (form.TextO_C_SETDAY, "", "1"), (form.TextO_C_SETDAY, "x", "1"),
                           (form.TextO_C_SETHOUR, "24", "0"), (form.TextO_C_SETHOUR, "", "0"), (form.TextO_C_SETHOUR, "x", "0"),
                           (form.TextO_C_SETMINUTE, "60", "0"), (form.TextO_C_SETMINUTE, "", "0"), (form.TextO_C_SETMINUTE, "x", "0"), (form.TextO_C_SETMINUTE, "59", "59")}
            field.Item1.Text = field.Item2
            Assert.Equal(field.Item3, field.Item1.Text)
        Next
    End Sub

    <Fact>
    Public Sub RecipientNumberOtherThanOneToFourBecomesOne()
        Dim form = OpenForm()
        ' Only 1 to 4 are accepted; 5, 0, a non-number and empty text all become 1.
        For Each typed In {"5", "0", "x", ""}
            form.TextSENDNUM.Text = typed
            Assert.Equal("1", form.TextSENDNUM.Text)
        Next
    End Sub
End Class
