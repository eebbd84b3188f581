''' <summary>
''' One shared ConfirmForm is reused for every message, so each call must reset its buttons.
''' </summary>
Public Module MessageModule

    Public Function ShowMessage(ByVal sMsg As String, ByVal vbMsgBox As MsgBoxStyle) As MsgBoxResult


        ' The match is on the whole style value, so an unlisted combination such as Critical with
        ' a default button flag falls to Case Else and shows Ok.
        Select Case vbMsgBox
            Case MsgBoxStyle.Critical
                ConfirmForm.InfoPanel.IsCritical = True
                ConfirmForm.InfoPanel.MessageButton.Visible = False
                ConfirmForm.InfoPanel.ConfirmButton.Visible = False
                ConfirmForm.InfoPanel.ExitButton.Visible = True
                ConfirmForm.InfoPanel.ExitButton.TabIndex = 0
                ConfirmForm.ActiveControl = ConfirmForm.InfoPanel.ExitButton

            Case MsgBoxStyle.YesNo

                'Code for checking <<Continue>> gets clicked or <<Stop>> gets clicked

                ConfirmForm.InfoPanel.IsCritical = False
                ConfirmForm.InfoPanel.ConfirmButton.Text = "Stop"
                ConfirmForm.InfoPanel.MessageButton.Text = "Continue"
                ConfirmForm.InfoPanel.MessageButton.Visible = True
                ConfirmForm.InfoPanel.ConfirmButton.Visible = True
                ConfirmForm.InfoPanel.ExitButton.Visible = False
                ConfirmForm.InfoPanel.MessageButton.TabIndex = 0
                ConfirmForm.ActiveControl = ConfirmForm.InfoPanel.MessageButton

            ' Same buttons as YesNo, but Stop gets the focus.
            Case MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2

                'Code for checking <<Continue>> gets clicked or <<Stop>> gets clicked

                ConfirmForm.InfoPanel.IsCritical = False
                ConfirmForm.InfoPanel.ConfirmButton.Text = "Stop"
                ConfirmForm.InfoPanel.MessageButton.Text = "Continue"
                ConfirmForm.InfoPanel.MessageButton.Visible = True
                ConfirmForm.InfoPanel.ConfirmButton.Visible = True
                ConfirmForm.InfoPanel.ExitButton.Visible = False
                ConfirmForm.InfoPanel.ConfirmButton.TabIndex = 0
                ConfirmForm.ActiveControl = ConfirmForm.InfoPanel.ConfirmButton


            Case Else
                ConfirmForm.InfoPanel.IsCritical = False
                ConfirmForm.InfoPanel.ConfirmButton.Text = "Ok"
                ConfirmForm.InfoPanel.MessageButton.Visible = False
                ConfirmForm.InfoPanel.ConfirmButton.Visible = True
                ConfirmForm.InfoPanel.ExitButton.Visible = False


        End Select

        ' Reset first so an earlier answer is not returned if no button sets one.
        ConfirmForm.response = MsgBoxResult.Cancel
        ConfirmForm.MessageLabel.Text = sMsg
        ConfirmForm.ShowDialog()

        Return ConfirmForm.response
    End Function

    ''' <summary>
    ''' Uses the first argument containing the marker, with '#'-separated fields: 1 key, 2 email, 3
    ''' printer, 4 process to kill, 5 ForceProcessName; e.g. "m#K#E#P#N#F". Fewer than six fields
    ''' throws. Returns False when no argument matches.
    ''' </summary>
    Public Function HandleCommandLine() As Boolean

        For Each str As String In Environment.GetCommandLineArgs
            If str.Contains("RaM4Ssa5d") Then
                Dim arg() As String = str.Split("#")

                'Set procedure to your product key code
                ProductKeys.Instance.ProductKey = arg(1)

                'Set the email-id
                EmailId = arg(2)

                AutoAlloc = True

                PrinterName = arg(3)

                'kill the process that could hugh up
                Dim procNames() As Process = Process.GetProcessesByName(arg(4))

                ForceProcessName = arg(5)

                ' A failed kill is reported and the loop and login continue.
                For Each p As Process In procNames
                    Try
                        p.Kill()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                Next

                'set the soft printer
                SoftPrinterName = isPrinterPresent(PrinterName).GetDefaultPrinterName()

                'set tha auto login
                IsAutoLogin = True

                'let the desktop knw about it
                NotifyDesktop = True

                'get the code..
                StartupNotice.NoticeView.CodeLabel.Text = ProductKeys.Instance.ProductKey

                HideControls(StartupNotice)

                'successfull auto login
                Return True
            End If

        Next

        'so sorry.!. :(
        Return False
    End Function
End Module
