''' <summary>
''' Tests FrmBagels by clicking its buttons and checking the bagel list, the combo box, the count
''' label and the status text. Each test shows a new form, which starts with the same four bagels,
''' runs one action, asserts and closes the form. Answer handles modal message boxes: a timer
''' watches the open forms while the blocking click waits, then presses the named reply.
''' </summary>
Public Class FrmBagelsTests
    Private Function ShownForm() As FrmBagels
        Dim Form As New FrmBagels
        Form.Show()
        Return Form
    End Function

    'Clicks the button, answers the message box it opens with the reply and returns the box's caption
    Private Function Answer(Button As Button, Reply As String) As String
        Dim Caption As String = Nothing
        ' A WinForms Timer ticks on the UI thread, so it still fires inside the modal box's
        ' message loop while PerformClick is blocked.
        Dim Watch As New Timer With {.Interval = 100}
        AddHandler Watch.Tick,
            Sub()
                For Each Box As Form In Application.OpenForms
                    If Not TypeOf Box Is FrmBagels Then
                        Watch.Stop()
                        Caption = Box.Text
                        For Each Choice As Control In Box.Controls
                            ' Ampersands are removed because button text can hold mnemonic
                            ' markers, such as "&Yes".
                            If Choice.Text.Replace("&", "") = Reply Then CType(Choice, Button).PerformClick()
                        Next
                        Exit For
                    End If
                Next
            End Sub
        Watch.Start()
        Button.PerformClick()
        ' PerformClick returns once the box is closed; if no box opened, Caption is still Nothing.
        Watch.Dispose()
        Return Caption
    End Function

    Private Function Bagels(Form As FrmBagels) As String()
        ' Cast throws if any list item is not a String.
        Return Form.LstBagels.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsSortedBagelsCountAndStatus()
        'The program's start: My.MyApplication names its main form in OnCreateMainForm
        Dim Flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim App As New Global.SelraRel.My.MyApplication
        ' OnCreateMainForm is not public, so it is called through reflection with NonPublic and
        ' Instance flags.
        App.GetType().GetMethod("OnCreateMainForm", Flags).Invoke(App, Nothing)
        Dim Form As FrmBagels = Assert.IsType(Of FrmBagels)(App.GetType().GetProperty("MainForm", Flags).GetValue(App))
        Form.Show()
        Assert.Equal({"Asiago", "Blueberry", "Chocolate Chip", "Whole Wheat"}, Bagels(Form))
        Assert.Equal({"Garlic", "Onion", "Peanut Butter", "Plain", "Pumpernickel", "Sesame"}, Form.CboBagels.Items.Cast(Of String).ToArray())
        Assert.Equal("4", Form.LblBagelNumbOutp.Text)
        ' Today is joined as text using the current culture's default date format.
        Assert.Equal("Sam Carter " & Today, Form.TstsDN.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub AddBagelJoinsInOrderAndCounts()
        Dim Form = ShownForm()
        Form.CboBagels.Text = "Bialy"
        Form.BtnAdd.PerformClick()
        Assert.Equal({"Asiago", "Bialy", "Blueberry", "Chocolate Chip", "Whole Wheat"}, Bagels(Form))
        Assert.Equal("5", Form.LblBagelNumbOutp.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub AddBagelRefusesEmptyAndDuplicateInAnyCasing()
        Dim Form = ShownForm()
        Form.CboBagels.Text = ""
        Assert.Equal("Input Error", Answer(Form.BtnAdd, "OK"))
        ' "Blueberry" is already listed, so this casing checks that the duplicate test ignores
        ' case.
        Form.CboBagels.Text = "bLUEBERRY"
        Assert.Equal("Duplicates not allowed", Answer(Form.BtnAdd, "OK"))
        Assert.Equal(4, Form.LstBagels.Items.Count)
        Assert.Equal("4", Form.LblBagelNumbOutp.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub RemoveBagelTakesTheSelectedOneAndRefusesNoSelection()
        Dim Form = ShownForm()
        ' The test expects no list item to be selected right after the form is shown.
        Assert.Equal("Input Error", Answer(Form.BtnRemove, "OK"))
        Assert.Equal(4, Form.LstBagels.Items.Count)
        Form.LstBagels.SelectedItem = "Chocolate Chip"
        Form.BtnRemove.PerformClick()
        Assert.Equal({"Asiago", "Blueberry", "Whole Wheat"}, Bagels(Form))
        Assert.Equal("3", Form.LblBagelNumbOutp.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ClearBagelListEmptiesOnlyOnYesAndKeepsTheWindow()
        Dim Form = ShownForm()
        Assert.Equal("Clear Confirmation", Answer(Form.BtnClearList, "No"))
        Assert.Equal(4, Form.LstBagels.Items.Count)
        Assert.Equal("Clear Confirmation", Answer(Form.BtnClearList, "Yes"))
        Assert.Equal(0, Form.LstBagels.Items.Count)
        Assert.Equal("0", Form.LblBagelNumbOutp.Text)
        Assert.True(Form.Visible)
        Form.Close()
    End Sub

    <Fact>
    Public Sub DisplayBagelCountShowsTheListsCount()
        Dim Form = ShownForm()
        ' The label is blanked first, so the assertion proves the button wrote the count.
        Form.LblBagelNumbOutp.Text = ""
        Form.BtnDisplayCount.PerformClick()
        Assert.Equal("4", Form.LblBagelNumbOutp.Text)
        Form.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim Form = ShownForm()
        Form.BtnExit.PerformClick()
        ' Closing a modeless shown form disposes it, so IsDisposed shows that the window closed.
        Assert.True(Form.IsDisposed)
    End Sub
End Class
