''' <summary>
''' Copies the text shown in Label1 into numbered favorite slots in the application's user settings
''' when Button1 is clicked. The slot targets come from the check controls f1 to f10, and each one
''' is tested on its own, so one click can write the same text into several slots. The handler first
''' makes every settings write, then shows a confirmation for each checked slot, reading the same
''' checks a second time. Nothing else in the form shares state with this handler.
''' </summary>
Public Class Fav

    ''' <summary>
    ''' The two passes read the same check states in the same order, so the messages match the
    ''' writes. With f2 and f5 checked, MyFavorites2 and MyFavorites5 both get Label1's text, and
    ''' then two dialogs appear.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If f1.Checked = True Then

            ' An assignment replaces any earlier value in the slot without asking, so an earlier
            ' favorite is lost once its box is checked.
            My.Settings.MyFavorites1 = Label1.Text

        End If
        If f2.Checked = True Then

            My.Settings.MyFavorites2 = Label1.Text

        End If
        If f3.Checked = True Then

            My.Settings.MyFavorites3 = Label1.Text

        End If
        If f4.Checked = True Then

            My.Settings.MyFavorites4 = Label1.Text

        End If
        If f5.Checked = True Then

            My.Settings.MyFavorites5 = Label1.Text

        End If
        If f6.Checked = True Then

            My.Settings.MyFavorites6 = Label1.Text

        End If

        If f7.Checked = True Then

            ' The setting name here is MyFavorties7, as spelled in the settings, so renaming it
            ' there means editing this line too.
            My.Settings.MyFavorties7 = Label1.Text

        End If
        If f8.Checked = True Then

            My.Settings.MyFavorites8 = Label1.Text

        End If
        If f9.Checked = True Then

            My.Settings.MyFavorites9 = Label1.Text

        End If
        If f9.Checked = True Then

            My.Settings.MyFavorites9 = Label1.Text

        End If
        If f10.Checked = True Then

            My.Settings.MyFavorites10 = Label1.Text

        End If


        ' MsgBox is modal, so each confirmation blocks until OK is pressed before the next check
        ' is tested. The writes above have already happened by then.
        If f1.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites1.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f2.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites2.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f3.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites3.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f4.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites4.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f5.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites5.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f6.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites6.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If

        If f7.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites7.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f8.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites8.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f9.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites9.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If
        If f10.Checked = True Then
            MsgBox("Favorites settings saved. Must be used once to activate. Will appear in Favorites menu under My favorites and MyFavorites10.", MsgBoxStyle.OkOnly, "TorroBex Information")
        End If


    End Sub

    Private Sub Fav_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
