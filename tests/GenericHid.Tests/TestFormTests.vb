Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Xunit

' Drives TestForm's default instance, as the program starts it, with stubs/HidLib and board files
' that each test writes into a folder of its own.
Public Class TestFormTests
    ''' <summary>
    ''' Each test gets its own folder under the temp path, since xUnit builds a fresh instance of
    ''' the class per test; Run deletes it at the end.
    ''' </summary>
    Private ReadOnly boards As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        ' The watch reads this variable once, when it starts, so it has to point at this test's
        ' folder before any Button1 click.
        Environment.SetEnvironmentVariable("HIDLIB_DEVICES", boards)
    End Sub

    <Fact>
    Public Sub ConnectListsEveryPluggedBoard()
        Plug("a", 1, 0, 0, 0, 0, 0, 0, 0, 0)
        Plug("b", 2, 0, 0, 0, 0, 0, 0, 0, 0)
        Run(Sub(form)
                form.Button1.PerformClick()
                ' Addresses sorts the items, so the order in which the boards are reported doesn't
                ' matter.
                WaitFor(Function() Addresses(form) = "1 2")
            End Sub)
    End Sub

    <Fact>
    Public Sub SharedAddressIsWarnedOnlyWhileTwoBoardsHaveIt()
        Plug("a", 3, 0, 0, 0, 0, 0, 0, 0, 0)
        Plug("b", 3, 0, 0, 0, 0, 0, 0, 0, 0)
        Run(Sub(form)
                form.Button1.PerformClick()
                ' The trailing space keeps this from also matching an address such as 30.
                WaitFor(Function() form.warningLabel.Text.StartsWith("Duplicated Addressen: 3 "))
                File.Delete(Path.Combine(boards, "b"))
                ' With board b gone, address 3 has one board again, so the warning clears and the
                ' combo lists 3 once.
                WaitFor(Function() form.warningLabel.Text = "" AndAlso Addresses(form) = "3")
                Plug("b", 3, 0, 0, 0, 0, 0, 0, 0, 0)
                WaitFor(Function() form.warningLabel.Text.StartsWith("Duplicated Addressen: 3 "))
                ' Both boards are unplugged at once: the folder is moved away, and then back.
                Directory.Move(boards, boards & "-unplugged")
                ' With the folder gone, Directory.Exists fails, the file list is empty, and both
                ' boards are reported as unplugged in the same round.
                WaitFor(Function() form.warningLabel.Text = "" AndAlso Addresses(form) = "")
                ' Moving the folder back lets Run's Finally delete it.
                Directory.Move(boards & "-unplugged", boards)
            End Sub)
    End Sub

    <Fact>
    Public Sub PluggingAndUnpluggingUpdatesTheComboAndKeepsTheChoice()
        Plug("a", 1, 0, 0, 0, 0, 0, 0, 0, 0)
        Run(Sub(form)
                Connect(form, "1")
                Plug("b", 2, 0, 0, 0, 0, 0, 0, 0, 0)
                WaitFor(Function() Addresses(form) = "1 2")
                Assert.Equal("1", form.ComboBox1.SelectedItem)
                File.Delete(Path.Combine(boards, "b"))
                WaitFor(Function() Addresses(form) = "1")
                Assert.Equal("1", form.ComboBox1.SelectedItem)
                File.Delete(Path.Combine(boards, "a"))
                ' Removing the last board leaves nothing selected.
                WaitFor(Function() Addresses(form) = "" AndAlso form.ComboBox1.SelectedIndex = -1)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingAnAddressShowsProductNameAndSerialNumber()
        Plug("a", 1, 0, 0, 0, 0, 0, 0, 0, 0)
        Plug("b", 2, 0, 0, 0, 0, 0, 0, 0, 0)
        Run(Sub(form)
                Connect(form, "2")
                ' Plug writes "Board " and "Serial " before the file name.
                Assert.Equal("Board b", form.txtProduktName.Text)
                Assert.Equal("Serial b", form.txtSerialNr.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckboxesMirrorTheChosenBoardOnly()
        ' Bit i is set in byte i, so board a has relays 1, 10, 19, 28, 37, 46, 55 and 64 on. Board
        ' b has every relay on, so any read of b would show up on the checkboxes.
        Plug("a", 1, 1, 2, 4, 8, 16, 32, 64, 128)
        Plug("b", 2, 255, 255, 255, 255, 255, 255, 255, 255)
        Run(Sub(form)
                Connect(form, "1")
                WaitFor(Function() Mirrors(form, 1, 2, 4, 8, 16, 32, 64, 128))
                AssertNoRelayChanges(form)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClickingARelayWritesAllRelaysOfTheChosenBoard()
        Plug("a", 1, 5, 0, 0, 0, 0, 0, 0, 128)
        Run(Sub(form)
                form.Button1.PerformClick()
                WaitFor(Function() Addresses(form) = "1")
                ' No address is chosen yet, so the click fails and the file keeps its bytes.
                ClickRelay(form, 2)
                Assert.StartsWith("error or no device found by adresse/", form.WriteOutput.Text)
                form.Button3.PerformClick()
                ClickRelay(form, 1)
                Assert.StartsWith("error or no device found by adresse/", form.WriteOutput.Text)
                Assert.Equal("5,0,0,0,0,0,0,128", Output("a"))

                form.ComboBox1.SelectedItem = "1"
                ' Waiting for the mirror syncs the checkboxes with the file again after the failed
                ' clicks above, because a click writes every checkbox.
                WaitFor(Function() Mirrors(form, 5, 0, 0, 0, 0, 0, 0, 128))
                ClickRelay(form, 2)
                Assert.Equal("Succeeded", form.WriteOutput.Text)
                ' Relay 2 is bit 1 of byte 0: 5 Or 2 = 7.
                Assert.Equal("7,0,0,0,0,0,0,128", Output("a"))
                ClickRelay(form, 64)
                ' Relay 64 is bit 7 of byte 7, so 128 drops to 0.
                Assert.Equal("7,0,0,0,0,0,0,0", Output("a"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AllOnAndAllOffSwitchEveryRelay()
        Plug("a", 1, 5, 0, 0, 0, 0, 0, 0, 128)
        Run(Sub(form)
                Connect(form, "1")
                form.Button3.PerformClick()
                Assert.Equal("255,255,255,255,255,255,255,255", Output("a"))
                form.Button4.PerformClick()
                Assert.Equal("0,0,0,0,0,0,0,0", Output("a"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DisconnectStopsTheReadsAndConnectStartsAnew()
        Plug("a", 1, 1, 0, 0, 0, 0, 0, 0, 0)
        Run(Sub(form)
                Connect(form, "1")
                WaitFor(Function() Mirrors(form, 1, 0, 0, 0, 0, 0, 0, 0))
                form.Button2.PerformClick()
                WaitFor(Function() Addresses(form) = "")
                ' The board is rewritten after the disconnect, so a stopped watch must not bring
                ' the new byte 2 to the checkboxes.
                Plug("a", 1, 2, 0, 0, 0, 0, 0, 0, 0)
                AssertNoRelayChanges(form)

                Connect(form, "1")
                WaitFor(Function() Mirrors(form, 2, 0, 0, 0, 0, 0, 0, 0))
            End Sub)
    End Sub

    ' The form is the program's default instance, made, shown and dropped on the test's own thread.
    ' Before it is dropped, Disconnect's last callback, which empties the combo, is awaited, so that
    ' no read of this test reaches the next test's form through ControlArray.
    Private Sub Run(job As Action(Of TestForm))
        ' Touching the default instance creates the form on this thread, which then pumps its
        ' messages through WaitFor.
        Dim form = Global.GenericHid.My.Forms.TestForm
        form.Show()
        Try
            job(form)
        Finally
            form.Button2.PerformClick()
            WaitFor(Function() form.ComboBox1.Items.Count = 0)
            ' The next access to the default instance then creates a new form for the next test.
            Global.GenericHid.My.Forms.TestForm = Nothing
            Directory.Delete(boards, True)
        End Try
    End Sub

    Private Sub Plug(name As String, adresse As Integer, ParamArray output As Integer())
        ' The lines end in vbLf; ReadAllLines splits on it, and ReadBoard trims each key and
        ' value.
        File.WriteAllText(Path.Combine(boards, name),
            $"Adresse={adresse}{vbLf}ProductName=Board {name}{vbLf}SerialNumber=Serial {name}{vbLf}Output={String.Join(",", output)}{vbLf}")
    End Sub

    Private Function Output(name As String) As String
        ' Seven is the length of "Output=". Single requires exactly one Output line.
        Return File.ReadAllLines(Path.Combine(boards, name)).Single(Function(l) l.StartsWith("Output=")).Substring(7)
    End Function

    Private Shared Sub Connect(form As TestForm, adresse As String)
        form.Button1.PerformClick()
        ' Boards reach the combo only after a round of the background watch, so the choice has to
        ' wait for that.
        WaitFor(Function() form.ComboBox1.Items.Contains(adresse))
        form.ComboBox1.SelectedItem = adresse
    End Sub

    Private Shared Function Addresses(form As TestForm) As String
        Return String.Join(" ", form.ComboBox1.Items.Cast(Of String).OrderBy(Function(a) a))
    End Function

    Private Shared Function Relay(form As TestForm, number As Integer) As CheckBox
        ' The relay is found by its caption, not by the control name that ControlArray uses.
        Return form.GroupBox1.Controls.OfType(Of CheckBox).Single(Function(c) c.Text = "Relais " & number)
    End Function

    ' Relay n is bit (n - 1) Mod 8 of byte (n - 1) \ 8.
    Private Shared Function Mirrors(form As TestForm, ParamArray output As Integer()) As Boolean
        ' Example: for n = 10 the byte index is 1 and the bit is 1. With output(1) = 2, (2 >> 1)
        ' And 1 = 1, so relay 10 must be checked.
        Return Enumerable.Range(1, 64).All(Function(n) Relay(form, n).Checked = ((output((n - 1) \ 8) >> ((n - 1) Mod 8) And 1) = 1))
    End Function

    ' As a mouse click: OnClick flips Checked, then raises Click.
    Private Shared Sub ClickRelay(form As TestForm, number As Integer)
        ' CheckBox has no public PerformClick, so the protected OnClick is called through
        ' reflection.
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Relay(form, number), {EventArgs.Empty})
    End Sub

    ' Pumps the UI for a while, some thirty reads, and fails on any change of a relay checkbox.
    Private Shared Sub AssertNoRelayChanges(form As TestForm)
        Dim changes = 0
        Dim count As EventHandler = Sub() changes += 1
        Dim relays = Enumerable.Range(1, 64).Select(Function(n) Relay(form, n)).ToList()
        relays.ForEach(Sub(c) AddHandler c.CheckedChanged, count)
        Dim until = DateTime.Now.AddMilliseconds(300)
        Do While DateTime.Now < until
            ' DoEvents runs the work posted to this thread, which is also the UI thread, so that
            ' reads can reach the checkboxes while the test waits.
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        ' The handlers are taken off before the assert, so a failure leaves none on the form.
        relays.ForEach(Sub(c) RemoveHandler c.CheckedChanged, count)
        Assert.Equal(0, changes)
    End Sub

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition()
            ' The test fails after ten seconds without the condition holding, instead of hanging.
            Assert.True(DateTime.Now < deadline, "the form did not show it in time")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub
End Class
