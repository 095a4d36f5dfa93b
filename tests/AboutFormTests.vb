''' <summary>
''' xUnit tests open the About dialog through the main window's button and check its texts, position
''' and web-link behaviour. WithAboutOpen hooks the dialog's Shown event so checks run while the
''' modal dialog is up. It then closes the dialog and discards both default form instances.
''' Protected Control handlers are invoked by reflection to simulate clicks and mouse input.
''' </summary>
Public Class AboutFormTests
    Private Shared ReadOnly Property Forms As Global.ASCII及中文转UTF8工具.My.MyProject.MyForms
        Get
            Return Global.ASCII及中文转UTF8工具.My.MyProject.Forms
        End Get
    End Property

    ' Clicks the main window's button as a user would; the action runs while the dialog is shown, then it is closed.
    Private Shared Sub WithAboutOpen(ByVal action As Action(Of AboutForm))
        ' failure carries an exception out of the event handler, and ran proves that Shown fired
        ' at all.
        Dim failure As Exception = Nothing, ran = False
        ' The default instance is taken before the click, so the handler is attached to the same
        ' form that MainWnd shows.
        Dim about = Forms.AboutForm
        AddHandler about.Shown, Sub()
                                    ran = True
                                    Try
                                        action(about)
                                    Catch ex As Exception
                                        failure = ex
                                    End Try
                                    ' Closing ends ShowDialog, which lets PerformClick below
                                    ' return.
                                    about.Close()
                                End Sub
        Forms.MainWnd.Show()
        Forms.MainWnd.btnAbout.PerformClick()
        ' Setting default instances to Nothing disposes them, so the next test builds new forms.
        Forms.AboutForm = Nothing
        Forms.MainWnd = Nothing
        If failure IsNot Nothing Then Throw failure
        Assert.True(ran)
    End Sub

    Private Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal args As EventArgs)
        ' OnClick, OnMouseMove and OnMouseLeave are protected, hence the non-public instance
        ' lookup.
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

    <Fact>
    Public Sub MainWindowButtonOpensAboutWithTexts()
        WithAboutOpen(Sub(about)
                          Assert.Equal(APP_NAME, about.lbAppName.Text)
                          Assert.Equal(APP_VER, about.lbAppVer.Text)
                          Assert.Equal(APP_LAST_BUILD, about.lbAppDate.Text)
                          Assert.Equal(APP_MANUFACTOR & vbCrLf & APP_Contact_Info & vbCrLf, about.lbAppContact.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub AboutStandsBesideMainWindow()
        Forms.MainWnd.Show()
        ' Main window bounds are left 100, top 50, width 370 and height 200, the input for the
        ' expected dialog position.
        Forms.MainWnd.SetBounds(100, 50, 370, 200)
        WithAboutOpen(Sub(about)
                          Assert.Equal(192, about.Left)
                          Assert.Equal(40, about.Top)
                      End Sub)
    End Sub

    <Fact>
    Public Sub WebAddressClickOpensThroughShell()
        ' Passes when the click handler runs without throwing.
        WithAboutOpen(Sub(about) Raise(about.lbAppWebsite, "OnClick", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub WebAddressTurnsRedUnderMouse()
        WithAboutOpen(Sub(about)
                          Raise(about.lbAppWebsite, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
                          Assert.Equal(Color.Red, about.lbAppWebsite.ForeColor)
                          Raise(about.lbAppWebsite, "OnMouseLeave", EventArgs.Empty)
                          Assert.Equal(Color.Blue, about.lbAppWebsite.ForeColor)
                      End Sub)
    End Sub
End Class
