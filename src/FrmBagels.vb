Public Class FrmBagels
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Close()
    End Sub

    Private Sub FrmBagels_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Today has no time part, so only the date is appended, in the current culture's format.
        TstsDN.Text = "Sam Carter " & Today


        'List of Bagels
        LstBagels.Items.Add("Blueberry")
        LstBagels.Items.Add("Chocolate Chip")
        LstBagels.Items.Add("Whole Wheat")
        LstBagels.Items.Add("Asiago")

        'Combo Box of Bagels
        CboBagels.Items.Add("Plain")
        CboBagels.Items.Add("Pumpernickel")
        CboBagels.Items.Add("Sesame")
        CboBagels.Items.Add("Garlic")
        CboBagels.Items.Add("Peanut Butter")
        CboBagels.Items.Add("Onion")

        'Label that tells number of bagels on the list
        LblBagelNumbOutp.Text = CStr(LstBagels.Items.Count)
        'ComboBox shows up in Alphabetical order (A-Z)
        CboBagels.Sorted = True
        'ListBox shows up in Alphabetical order (A-Z)
        LstBagels.Sorted = True
    End Sub

    ''' <summary>
    ''' The form's AcceptButton is BtnAdd, so pressing Enter in the combo box also runs this
    ''' handler.
    ''' </summary>
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        CboBagels.Sorted = True 'ComboBox shows up in Alphabetical order (A-Z)
        LstBagels.Sorted = True 'ListBox shows up in Alphabetical order (A-Z)
        Dim TextBagelInput As String 'Input string which comes from the Combobox
        Dim Index As Integer 'this integer is the index of the For Loop
        Dim Duplicate As Boolean = False 'Declaration of a boolean

        'Creating a block of code that will be looked for an error before executing otherwise, a catch statement is executed
        Try
            'If the ComboBox is not properly filled out, the text box shows up. If the program is executed as intended, the rest of the codes plays out
            If CboBagels.Text = "" Then
                MessageBox.Show("Enter a bagel", "Input Error",
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                CboBagels.Focus()
            Else

                'Puts the input of the Bagel into the TextBagelInput variable
                TextBagelInput = CboBagels.Text

                'This for loop will go through each index of the ListBox and if it exactly equals the text bagel input variable then the message box will play
                'If it is not equal then the option will be added to the listBox and the label will update
                For Index = 0 To LstBagels.Items.Count - 1
                    ' Both sides are upper-cased, so "plain" matches "Plain" and is refused. A new
                    ' entry keeps the casing it was typed with.
                    If TextBagelInput.ToUpper = LstBagels.Items(Index).ToString.ToUpper Then
                        MessageBox.Show("Bagel was not added because it was a duplicate", "Duplicates not allowed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Duplicate = True
                        ' Leaving at the first match means the duplicate message is shown only
                        ' once.
                        Exit For 'This exists the For loop as soon as it becomes true
                    End If
                Next Index

                If Duplicate = False Then
                    ' With Sorted True, Add inserts at the alphabetical position, so the indexes
                    ' of later items shift.
                    LstBagels.Items.Add(TextBagelInput)
                    LblBagelNumbOutp.Text = CStr(LstBagels.Items.Count)
                End If
            End If
        Catch
            MessageBox.Show("Please select, or enter a bagel.", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try


    End Sub


    Private Sub BtnRemove_Click(sender As Object, e As EventArgs) Handles BtnRemove.Click
        'This statement forces users to select a Bagel from the list before removing it
        If LstBagels.Text = "" Then
            MessageBox.Show("You must select a Bagel from the list box to remove", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else 'The program will execute as planned

            ' This removes the item equal to the selected text. Entries are kept unique, so it is
            ' the selected one.
            LstBagels.Items.Remove(LstBagels.Text)

            'Updates the number of bagels located on the Listbox
            LblBagelNumbOutp.Text = CStr(LstBagels.Items.Count)
        End If
    End Sub

    ''' <summary>
    ''' The form's CancelButton is this button, so Esc also opens this confirmation.
    ''' </summary>
    Private Sub BtnClearList_Click(sender As Object, e As EventArgs) Handles BtnClearList.Click
        'Declaration of a variable of type DialogResult
        Dim ClearListResult As DialogResult

        'This will come from the user if they want to remove all the bagels from the list
        ClearListResult = MessageBox.Show("Are you sure you want to clear ALL of the bagels in the list box?", "Clear Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        'If they click YES then the ListBox is cleared
        If ClearListResult = DialogResult.Yes Then
            ' Button2 is the default, so Enter answers No and clearing needs an explicit Yes. On
            ' No the label below is still refreshed and shows the same count.
            LstBagels.Items.Clear()
        End If
        'This will Update the number of Bagels on the list
        LblBagelNumbOutp.Text = CStr(LstBagels.Items.Count)
    End Sub

    Private Sub BtnDisplayCount_Click(sender As Object, e As EventArgs) Handles BtnDisplayCount.Click
        'Shows the number of bagels located on the Listbox
        LblBagelNumbOutp.Text = CStr(LstBagels.Items.Count)
    End Sub
End Class
