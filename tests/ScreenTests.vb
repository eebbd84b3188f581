Imports System.Net.NetworkInformation

Public Class ScreenTests
    ''' <summary>
    ''' These two resource strings are the saved markers for each interface in SESelect; the first
    ''' ticks an interface and the second leaves it unticked.
    ''' </summary>
    Private ReadOnly Picked As String = ResourceStrings.GetString(-1101553766)
    Private ReadOnly NotPicked As String = ResourceStrings.GetString(-1101554448)

    Public Sub New()
        Home()
    End Sub

    ''' <summary>
    ''' Loads the saved choices into SESelect before the screen is built and shown, then returns its
    ''' NetworkInfoView.
    ''' </summary>
    Private Function OpenNetwork(ByVal saved As String()) As NetworkInfoView
        Return Run(Function()
                       modG.SESelect.Clear()
                       modG.SESelect.AddRange(saved)
                       Dim screen As New MainForm2
                       modG.Show(screen)
                       Return screen.ScenePanel
                   End Function)
    End Function

    Private Function Ticked(ByVal view As NetworkInfoView) As String
        ' Gives the texts of the selected list items in list order, joined by commas, or "" when
        ' none is selected.
        Return Run(Function() String.Join(",", view.InterfaceList.Items.Cast(Of ListViewItem)().Where(Function(i) i.Selected).Select(Function(i) i.Text)))
    End Function

    <Fact>
    Public Sub NetworkScreenTicksSavedChoicesOrAllAndItsButtonsTickAllOrNone()
        ' Saved entries map to interfaces by position, so Picked, NotPicked, Picked ticks MCS-01
        ' and MCS-03. An empty list ticks all three.
        Assert.Equal("MCS-01,MCS-03", Ticked(OpenNetwork({Picked, NotPicked, Picked})))
        Dim view As NetworkInfoView = OpenNetwork({})
        Assert.Equal("MCS-01,MCS-02,MCS-03", Ticked(view))
        ' On this screen Close clears every tick rather than closing, and Refresh ticks all of
        ' them again.
        Run(Sub() view.CloseButton.PerformClick())
        Assert.Equal("", Ticked(view))
        Run(Sub() view.RefreshButton.PerformClick())
        Assert.Equal("MCS-01,MCS-02,MCS-03", Ticked(view))
    End Sub

    <Fact>
    Public Sub ConfirmWithThisMachinesAddressSavesTheChoicesAndOpensAuthForm()
        ' Takes the first adapter with a non-blank physical address and sets it as ApID, so the
        ' caption must show it.
        Dim address As String = NetworkInterface.GetAllNetworkInterfaces().Select(Function(n) n.GetPhysicalAddress().ToString()).First(Function(a) a.Trim() <> "")
        Run(Sub() modG.ApID = address)
        Dim view As NetworkInfoView = OpenNetwork({})
        Assert.Equal(address, Run(Function() view.CaptionLabel.Text))
        Run(Sub()
                ' Unticking the second of three interfaces and confirming saves Picked, NotPicked,
                ' Picked in SESelect and opens AuthForm.
                view.InterfaceList.Items(1).Selected = False
                view.FooterBar.MessageButton.PerformClick()
            End Sub)
        Assert.Same(FormOf(Function(g) g.AuthForm()), Current())
        Assert.Equal({Picked, NotPicked, Picked}, modG.SESelect)
    End Sub

    <Fact>
    Public Sub PickingAnAdapterPutsItsAddressInTheCaption()
        Dim view As NetworkInfoView = OpenNetwork({})
        ' The column names come from the same resource strings the view reads. Selecting index 1
        ' puts the second row's address, "02FC00000002", in the caption.
        Dim caption As String = Run(Function()
                                        Dim adapters As New DataTable
                                        adapters.Columns.Add(ResourceStrings.GetString(-1101549167), GetType(String))
                                        adapters.Columns.Add(ResourceStrings.GetString(-1101548099), GetType(String))
                                        adapters.Rows.Add("first", "02FC00000001")
                                        adapters.Rows.Add("second", "02FC00000002")
                                        view.InterfaceComboBox.DataSource = adapters
                                        view.InterfaceComboBox.SelectedIndex = 1
                                        Return view.CaptionLabel.Text
                                    End Function)
        Assert.Equal("02FC00000002", caption)
    End Sub

    <Fact>
    Public Sub IpScreenGoesOnOnlyWithStartAutomaticallyTicked()
        ' With the start check cleared, the confirm button shows the notice and stays on this
        ' screen. Once the check is ticked, it clears the message and returns to the main form.
        Dim screen As MainForm3 = FormOf(Function(g) g.SyncResults())
        Dim view As MainView2 = screen.ContentPanel
        Run(Sub()
                modG.Show(screen)
                view.EnableCheck.Checked = False
                view.ResultView.MessageButton.PerformClick()
            End Sub)
        Assert.Equal("Notice! you have to select ip", Run(Function() view.MessageLabel.Text))
        Assert.Same(screen, Current())
        Run(Sub()
                view.EnableCheck.Checked = True
                view.ResultView.MessageButton.PerformClick()
            End Sub)
        Assert.Equal("", Run(Function() view.MessageLabel.Text))
        Assert.Same(FormOf(Function(g) g.MainForm()), Current())
    End Sub

    <Fact>
    Public Sub FramesOpenWithTheirContent()
        Dim parts As String = Run(Function()
                                      Dim found As New List(Of String)
                                      For Each frame As Form In {New AboutForm, New SecondaryForm, New StartupBanner}
                                          frame.Show()
                                          ' Records each frame's one hosted UserControl type with
                                          ' its count of visible, non-blank labels. The pattern
                                          ' requires these three types in this order, and [1-9]
                                          ' rules out a count of zero.
                                          found.Add(frame.Controls.OfType(Of UserControl)().Single().GetType().Name & ":" & frame.Controls.OfType(Of Label)().Count(Function(l) l.Visible AndAlso l.Text <> ""))
                                          frame.Close()
                                      Next
                                      Return String.Join(",", found)
                                  End Function)
        Assert.Matches("^ComponentHost:[1-9]\d*,DataPanel:[1-9]\d*,MacGuardView:[1-9]\d*$", parts)
    End Sub

    <Fact>
    Public Sub KeyPadTypesItsKeysIntoTheFocusedBoxAndEmptyKeysErase()
        Dim typed As String = Run(Function()
                                      Dim frame As New Form
                                      Dim box As New TextBox With {.Dock = DockStyle.Top}
                                      Dim pad As New KeyPadControl
                                      frame.Controls.Add(box)
                                      frame.Controls.Add(pad)
                                      frame.Show()
                                      ' The designer keeps the key panel hidden; it is shown here so its keys can be clicked.
                                      pad.pnKB.Visible = True
                                      ' Activating the form and pumping messages lets the box take
                                      ' focus before any key is clicked.
                                      frame.Activate()
                                      Application.DoEvents()
                                      box.Focus()
                                      ' The keys type "7", then "z", then the empty key erases the
                                      ' "z", then "4", which leaves "74".
                                      For Each key As String In {"7", "z", "", "4"}
                                          pad.pnKB.Controls.OfType(Of Button)().First(Function(b) b.Text = key).PerformClick()
                                          ' Pumping messages after each click lets the key's input
                                          ' reach the box before the next key.
                                          Application.DoEvents()
                                      Next
                                      ' The text is read before Close disposes the box.
                                      Dim text As String = box.Text
                                      frame.Close()
                                      Return text
                                  End Function)
        Assert.Equal("74", typed)
    End Sub
End Class
