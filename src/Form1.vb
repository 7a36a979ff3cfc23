' Browses product listings stored in an OLE DB database. Categories fill one combo box, and a
' chosen category fills the sub-category combo. A chosen sub-category, a text search or the
' favorites view then fills a checked list of product titles. Each load rebuilds the prod, details
' and hop arrays by list position, so showing a description, opening a link, changing favorites
' and creating affiliate records all read them through the list's selected or checked indices.
' Writes share one command and one connection, opened if closed and closed afterwards; query
' errors show numbered message boxes.
Imports System.Data.OleDb
Public Class Form1

    ''' <summary>
    ''' Holds each sub-category row's Id at the same position as its entry in the subcategory combo
    ''' box, so a selected index maps straight to the category_id used to list products.
    ''' </summary>
    Private category_ids() As Integer
    ''' <summary>
    ''' prod, details and hop are parallel arrays rebuilt by products_list, search_list and
    ''' see_favorites; position n holds the product id, description and link of the nth title in the
    ''' opportunities list. Each is redimensioned with upper bound icount, giving icount + 1 slots,
    ''' of which the first icount are filled.
    ''' </summary>
    Private prod() As Integer
    Private details() As String
    Private hop() As String

    ''' <summary>
    ''' Loads the category names into the category combo box; it runs once, when the form loads.
    ''' </summary>
    Private Sub fill_in_category()

        Dim icount As Integer

        Try
            Oppset1.Clear()
            ' GROUP BY on the single column returns one row per distinct name, so a category
            ' shared by several sub-category rows appears once.
            OleDbDataAdapter1.SelectCommand.CommandText = "SELECT category FROM categories GROUP BY category"
            OleDbDataAdapter1.Fill(Oppset1)
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing categories file." & vbCr & ex.Message, _
                            "Error 101", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' The binding context's count for the categories table is the number of rows just filled.
        icount = BindingContext(Oppset1, "categories").Count

        If icount > 0 Then
            ' The combo is cleared only when rows came back, so an empty result leaves the earlier
            ' entries in place.
            If category.Items.Count > 0 Then category.Items.Clear()

            For scount As Integer = 0 To icount - 1
                category.Items.Add(Oppset1.categories(scount).category)
            Next
        End If


    End Sub

    ''' <summary>
    ''' Lists the sub-categories of one category and records each row's Id in category_ids at the
    ''' matching position.
    ''' </summary>
    Private Sub sub_category(ByVal cat As String)

        Dim icount As Integer

        Try
            Oppsub1.Clear()
            OleDbDataAdapter2.SelectCommand.CommandText = "SELECT * FROM categories WHERE category=?"
            OleDbDataAdapter2.SelectCommand.Parameters.Clear()
            ' OLE DB fills ? placeholders by position, not by name; If(cat, "") substitutes an
            ' empty string for Nothing so the parameter always has a value.
            OleDbDataAdapter2.SelectCommand.Parameters.AddWithValue("category", If(cat, ""))
            OleDbDataAdapter2.Fill(Oppsub1)
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing sub-categories file." & vbCr & ex.Message, _
                            "Error 102", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try

        icount = BindingContext(Oppsub1, "categories").Count

        If icount > 0 Then
            If subcategory.Items.Count > 0 Then subcategory.Items.Clear()
            ' Sized before the loop so every Id written below has a slot; for 4 rows the array
            ' gets indices 0 to 4, and 0 to 3 are filled.
            ReDim category_ids(icount)
            For scount As Integer = 0 To icount - 1
                subcategory.Items.Add(Oppsub1.categories(scount).sub_category)
                category_ids(scount) = Oppsub1.categories(scount).Id
            Next
            ' Puts a prompt in the combo's text area once the list is filled.
            subcategory.Text = "[Pick a sub category]"
        End If


    End Sub

   
    ''' <summary>
    ''' Only categories load at startup; sub-categories and products load in response to later
    ''' selections.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_in_category()


    End Sub

    Private Sub category_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles category.SelectedIndexChanged

        ' Each new category choice reruns the sub-category query with the chosen name.
        sub_category(CStr(category.SelectedItem))
    End Sub

    Private Sub subcategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subcategory.SelectedIndexChanged

        Dim category_id As Integer

        ' Clearing the combo for a new category leaves no selection, and nothing to list.
        If subcategory.SelectedIndex < 0 Then Exit Sub
        ' The wait cursor set here is reset to the default at the end of products_list.
        Cursor.Current = Cursors.WaitCursor
        ' The index into category_ids matches the subcategory's position in the combo box, because
        ' sub_category fills both in the same loop.
        category_id = category_ids(subcategory.SelectedIndex)

        products_list(category_id)

    End Sub

    ''' <summary>
    ''' Lists the products of one sub-category by its category_id and rebuilds the parallel arrays.
    ''' </summary>
    Private Sub products_list(ByVal category_id As Integer)

        Dim icount As Integer

        Try
            Product1.Clear()
            OleDbDataAdapter3.SelectCommand.CommandText = "SELECT * FROM products WHERE category_id=?"
            OleDbDataAdapter3.SelectCommand.Parameters.Clear()
            OleDbDataAdapter3.SelectCommand.Parameters.AddWithValue("category_id", category_id)
            OleDbDataAdapter3.Fill(Product1)
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing products file." & vbCr & ex.Message, _
                            "Error 103", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try

        icount = BindingContext(Product1, "products").Count


        ' The list, description box and link caption are cleared before the row check, so a
        ' sub-category with no products shows an empty list rather than the previous one.
        If opportunities.Items.Count > 0 Then opportunities.Items.Clear()
        RichTextBox1.ResetText()
        link.Text = Nothing
        If icount > 0 Then
            ReDim prod(icount)
            ReDim details(icount)
            ReDim hop(icount)
            For scount As Integer = 0 To icount - 1
                ' Adding the title and storing its id, description and link in the same iteration
                ' keeps list position and array index aligned.
                opportunities.Items.Add(Product1.products(scount).title)
                prod(scount) = Product1.products(scount).product_id
                details(scount) = Product1.products(scount).description
                hop(scount) = Product1.products(scount).hoplink

            Next
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Shows the description of the selected title. When the selection is cleared, SelectedIndex is
    ''' -1 and the array lookup throws; the empty Catch absorbs it, and k stays -1 so the check
    ''' below leaves the link caption unset.
    ''' </summary>
    Private Sub opportunities_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opportunities.SelectedIndexChanged
        Dim k As Integer

        Try
            k = opportunities.SelectedIndex
            RichTextBox1.Text = details(k)
        Catch ex As Exception
        End Try
        ' The link label gets its caption only for a real selection; the list loaders reset it to
        ' Nothing.
        If k >= 0 Then link.Text = "Click here to visit this opportunity"

    End Sub

    Private Sub link_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles link.Click
        Dim k As Integer
        k = opportunities.SelectedIndex
        Try
            ' Passing the stored link to Process.Start hands it to the shell, which opens it in
            ' the default browser; a missing selection (index -1) or a failed launch is swallowed
            ' by the empty Catch.
            System.Diagnostics.Process.Start(hop(k))
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Lookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lookup.Click

        ' Keywords shorter than three characters are refused and focus returns to the search box.
        If searchkey.Text.Length > 2 Then
            search_list(searchkey.Text)
        Else
            searchkey.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Finds products whose description contains the keyword, ignoring case, and fills the list the
    ''' same way products_list does.
    ''' </summary>
    Private Sub search_list(ByVal keyword As String)

        Dim icount As Integer

        Cursor.Current = Cursors.WaitCursor

        Try
            Product1.Clear()
            ' Reuses the product adapter and the Product1 table, so a search replaces whatever
            ' product listing was on screen.
            OleDbDataAdapter3.SelectCommand.CommandText = "SELECT * FROM products WHERE LCASE(description) LIKE ?"
            OleDbDataAdapter3.SelectCommand.Parameters.Clear()
            ' Both sides are lower-cased and the keyword is wrapped in % wildcards; for the
            ' keyword Diet the parameter becomes %diet%, matching any description that contains
            ' diet in any case.
            OleDbDataAdapter3.SelectCommand.Parameters.AddWithValue("description", "%" & LCase(keyword) & "%")
            OleDbDataAdapter3.Fill(Product1)
        Catch ex As Exception
            MessageBox.Show("An error occured while processing a search query!" & vbCr & ex.Message, _
                            "Error 104", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try


        icount = BindingContext(Product1, "products").Count


        ' As in products_list, clearing comes before the row check, so a search with no matches
        ' leaves an empty list.
        If opportunities.Items.Count > 0 Then opportunities.Items.Clear()
        RichTextBox1.ResetText()
        link.Text = Nothing
        If icount > 0 Then
            ReDim prod(icount)
            ReDim details(icount)
            ReDim hop(icount)
            For scount As Integer = 0 To icount - 1
                opportunities.Items.Add(Product1.products(scount).title)
                prod(scount) = Product1.products(scount).product_id
                details(scount) = Product1.products(scount).description
                hop(scount) = Product1.products(scount).hoplink

            Next
        End If
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub favorite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favorite.Click
        add_to_favorite()
    End Sub

    ''' <summary>
    ''' Inserts the product id of every checked item into the favorites table and reports how many
    ''' inserts succeeded.
    ''' </summary>
    Private Sub add_to_favorite()

        Dim pk As Integer
        Dim counter As Integer = 0

        Cursor.Current = Cursors.WaitCursor

        If opportunities.CheckedItems.Count > 0 Then
            ' The shared connection is opened only if closed, and is closed again after the loop.
            If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
            ' CheckedIndices yields list positions, which index prod directly; with items 1 and 3
            ' checked, prod(1) and prod(3) are inserted.
            For Each pk In Me.opportunities.CheckedIndices
                ' Each insert has its own Try, so a failing row is skipped without stopping the
                ' rest and is not counted.
                Try
                    OleDbCommand1.CommandText = "INSERT INTO favorites (fav_code) VALUES(?)"
                    OleDbCommand1.Parameters.Clear()
                    OleDbCommand1.Parameters.AddWithValue("fav_code", prod(pk))
                    OleDbCommand1.ExecuteNonQuery()
                    counter += 1
                Catch ex As Exception
                End Try
            Next
            If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
            ' No message appears when every insert failed.
            If counter > 0 Then MessageBox.Show(counter & " records added to your favorites.", "Favorites", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub seefav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seefav.Click

        see_favorites()

    End Sub

    ''' <summary>
    ''' Shows the saved favorites by joining favorites to products, then rebuilds the parallel
    ''' arrays from the joined rows so the other list actions work on favorites as well.
    ''' </summary>
    Private Sub see_favorites()

        Dim icount As Integer

        Cursor.Current = Cursors.WaitCursor

        Try
            Favo1.Clear()
            ' The inner join drops favorites whose code has no matching product, and a code saved
            ' twice yields two rows.
            OleDbDataAdapter4.SelectCommand.CommandText = "SELECT products.product_id, products.title, products.description, products.hoplink, products.category_id" & _
                                " FROM favorites INNER JOIN products ON favorites.fav_code = products.product_id"
            OleDbDataAdapter4.Fill(Favo1)
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing favorites list!" & vbCr & ex.Message, _
                            "Error 105", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try


        ' The joined rows land in Favo1's products table, which is read here.
        icount = BindingContext(Favo1, "products").Count


        If opportunities.Items.Count > 0 Then opportunities.Items.Clear()
        RichTextBox1.ResetText()
        link.Text = Nothing
        If icount > 0 Then
            ReDim prod(icount)
            ReDim details(icount)
            ReDim hop(icount)
            For scount As Integer = 0 To icount - 1
                opportunities.Items.Add(Favo1.products(scount).title)
                prod(scount) = Favo1.products(scount).product_id
                details(scount) = Favo1.products(scount).description
                hop(scount) = Favo1.products(scount).hoplink

            Next
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Deletes from favorites every row whose code equals the product id of a checked item. The
    ''' count is of statements that ran without error, not of rows removed, so a code stored twice
    ''' is removed entirely but counted once.
    ''' </summary>
    Private Sub remove_favorites()

        Dim pk As Integer
        Dim counter As Integer = 0

        If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
        For Each pk In Me.opportunities.CheckedIndices
            Try
                OleDbCommand1.CommandText = "DELETE(favorites.fav_code)" & _
                                            "FROM(favorites)WHERE (((favorites.fav_code)=?))"
                OleDbCommand1.Parameters.Clear()
                OleDbCommand1.Parameters.AddWithValue("fav_code", prod(pk))
                OleDbCommand1.ExecuteNonQuery()
                counter += 1
            Catch ex As Exception
            End Try
        Next
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        If counter > 0 Then MessageBox.Show(counter & " record(s) deleted from your favorites.", "Favorites", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Acts only when an item is selected and not yet checked: it checks that item, and
    ''' add_to_favorite then inserts every checked item, including any checked earlier. An already
    ''' checked selection adds nothing.
    ''' </summary>
    Private Sub AddToFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToFavoritesToolStripMenuItem.Click
        Dim k As Integer


        If opportunities.Items.Count > 0 Then

            If opportunities.SelectedIndex >= 0 Then

                k = opportunities.SelectedIndex
                If opportunities.CheckedIndices.Contains(k) = False Then

                    opportunities.SetItemChecked(k, True)
                    add_to_favorite()

                End If
            End If
        End If


    End Sub

    Private Sub ShowMyFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMyFavoritesToolStripMenuItem.Click
        see_favorites()
    End Sub

    ''' <summary>
    ''' The selected item is checked before the question is asked, and it stays checked if the user
    ''' answers No.
    ''' </summary>
    Private Sub RemoveFromFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFromFavoritesToolStripMenuItem.Click

        Dim k As Integer

        If opportunities.Items.Count > 0 Then

            If opportunities.SelectedIndex >= 0 Then

                k = opportunities.SelectedIndex
                If opportunities.CheckedIndices.Contains(k) = False Then

                    opportunities.SetItemChecked(k, True)

                    If MessageBox.Show("Are you sure you want to remove this opportunity from your favorites list?", _
                                                    "Remove Confirmation", _
                                                     MessageBoxButtons.YesNo, _
                                                     MessageBoxIcon.Question, _
                                       MessageBoxDefaultButton.Button2) = DialogResult.Yes Then


                        ' The checked items are taken from whatever list is on screen, so they are
                        ' favorites only when the favorites list is showing. The list is reloaded
                        ' right after the delete.
                        remove_favorites()
                        see_favorites()
                    End If

                Else

                    ' When the selection was already checked, the same confirmation is asked
                    ' without changing any check marks.
                    If MessageBox.Show("Are you sure you want to remove this opportunity from your favorites list?", _
                                                   "Remove Confirmation", _
                                                    MessageBoxButtons.YesNo, _
                                                    MessageBoxIcon.Question, _
                                      MessageBoxDefaultButton.Button2) = DialogResult.Yes Then


                        remove_favorites()
                        see_favorites()
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub ClearMyFavoritesListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearMyFavoritesListToolStripMenuItem.Click
        ' Button2 makes No the default answer, so pressing Enter keeps the favorites.
        If MessageBox.Show("Are you sure you want to remove all opportunities from your favorites list?", _
                                       "Remove Confirmation", _
                                        MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question, _
                          MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

            remove_all_favorites()

        End If

    End Sub

    ''' <summary>
    ''' Empties the favorites table in one statement; clearing the shared command's parameters stops
    ''' values from an earlier command being sent with it.
    ''' </summary>
    Private Sub remove_all_favorites()
        If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
        Try
            OleDbCommand1.CommandText = "DELETE * FROM(favorites)"
            OleDbCommand1.Parameters.Clear()
            OleDbCommand1.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("An error occured while removing your favorites." & vbCr & ex.Message, _
                            "Error 107", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        End Try
        If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
        ' The list is reloaded so the screen matches the favorites table.
        see_favorites()
    End Sub

    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        ' The help form is shown modally, so this form waits until it closes.
        Dim h As New help()
        h.ShowDialog()

    End Sub

    Private Sub customize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles customize.Click
        create_hop()

    End Sub

    ''' <summary>
    ''' Saves an affiliate record for each checked item, pairing the entered nickname with the part
    ''' of the item's link after its first dot; if the user has no nickname, a separate form is
    ''' shown instead.
    ''' </summary>
    Private Sub create_hop()
        Dim nickname As String
        Dim url As String
        Dim pk As Integer
        Dim counter As Integer = 0

        Cursor.Current = Cursors.WaitCursor

        ' With nothing checked, only a warning is shown.
        If opportunities.CheckedItems.Count > 0 Then
            If MessageBox.Show("Do you have a ClickBank nickname?", _
                                "Create affiliate link", _
                                 MessageBoxButtons.YesNo, _
                                 MessageBoxIcon.Question, _
                   MessageBoxDefaultButton.Button1) = DialogResult.Yes Then


                nickname = InputBox("Enter your ClickBank nickname:", "ClickBank nickname")
                ' A blank or cancelled InputBox returns an empty string, which ends the method
                ' without touching the database.
                If nickname <> "" Then

                    If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
                    For Each pk In Me.opportunities.CheckedIndices
                        Try
                            ' A failed insert closes the connection, so it is opened again for the next one.
                            If OleDbConnection1.State = ConnectionState.Closed Then OleDbConnection1.Open()
                            ' IndexOf is zero-based and Mid is one-based, so a start of IndexOf +
                            ' 2 is the first character after the first dot: for ab.cd, IndexOf
                            ' gives 2, Mid starts at 4 and returns cd. With no dot, IndexOf is -1,
                            ' the start is 1 and the whole link is kept; a length past the end
                            ' just returns the rest.
                            url = Mid(hop(pk), hop(pk).IndexOf(".") + 2, hop(pk).Length)
                            OleDbCommand1.CommandText = "INSERT INTO hoplinks (nickname,url) VALUES(?,?)"
                            OleDbCommand1.Parameters.Clear()
                            ' Placeholders are filled by position, so nickname must be added
                            ' before url to match the column order in the INSERT.
                            OleDbCommand1.Parameters.AddWithValue("nickname", nickname)
                            OleDbCommand1.Parameters.AddWithValue("url", If(url, ""))

                            OleDbCommand1.ExecuteNonQuery()
                            counter += 1
                        Catch ex As Exception
                            ' After a failure the connection is closed so the next iteration
                            ' reopens it; the failed item is not counted.
                            If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
                        End Try


                    Next

                    If OleDbConnection1.State = ConnectionState.Open Then OleDbConnection1.Close()
                    ' Unlike the favorites messages, this one is shown even when the count is 0.
                    MessageBox.Show(counter & " affiliate link(s) created successfully.", "Affiliate Links", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' Without a nickname, the promotion form is shown modally and no records are
                ' created.
                Dim af As New ClickbankPromoForm()
                af.ShowDialog()
            End If
        Else
            MessageBox.Show("Please check opportunities that you want to create an affiliate link for and then use this function.", "No Opportunity", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub afflinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles afflinks.Click
        show_affiliate_links()

    End Sub

    ''' <summary>
    ''' Reads every saved affiliate record and rebuilds each full link by putting the web scheme and
    ''' the nickname in front of the stored remainder, reversing the split made in create_hop:
    ''' nickname n and remainder r give the scheme, n, a dot, then r.
    ''' </summary>
    Private Sub show_affiliate_links()

        Cursor.Current = Cursors.WaitCursor
        Dim icount As Integer

        Try
            Affiliates1.Clear()
            OleDbDataAdapter5.SelectCommand.CommandText = "SELECT * FROM hoplinks"
            OleDbDataAdapter5.Fill(Affiliates1)
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing affiliates list!" & vbCr & ex.Message, _
                            "Error 106", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try

        icount = BindingContext(Affiliates1, "hoplinks").Count

        If icount > 0 Then
            Dim common As String
            Dim af As New afflinks()
            af.RichTextBox1.ResetText()

            For scount As Integer = 0 To icount - 1
                common = "http://" & Affiliates1.hoplinks(scount).nickname & "." & Affiliates1.hoplinks(scount).url
                ' Two carriage returns leave a blank line between links.
                af.RichTextBox1.AppendText(common & vbCr & vbCr)
            Next
            ' The links form opens modally only when at least one record exists; otherwise a
            ' message says there are none.
            af.ShowDialog()

        Else
            MessageBox.Show("You have no affiliate links.", "No Links", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub CreateAffiliateLinkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAffiliateLinkToolStripMenuItem.Click
        create_hop()

    End Sub

    ''' <summary>
    ''' Unchecks every item by position, which empties CheckedIndices, so the favorites and
    ''' affiliate actions then have nothing to act on.
    ''' </summary>
    Private Sub DeSelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeSelectAllToolStripMenuItem.Click

        If opportunities.Items.Count > 0 Then

            Dim k As Integer = opportunities.Items.Count

            For scount As Integer = 0 To k - 1
                opportunities.SetItemChecked(scount, False)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Checks every item, so add_to_favorite or create_hop will act on the whole list on screen.
    ''' </summary>
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If opportunities.Items.Count > 0 Then

            Dim k As Integer = opportunities.Items.Count

            For scount As Integer = 0 To k - 1
                opportunities.SetItemChecked(scount, True)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Opens the same display as the afflinks button.
    ''' </summary>
    Private Sub seehops_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles seehops.Click
        show_affiliate_links()

    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        Try
            ' Opens the fixed web address in the default browser through the shell; a failed
            ' launch shows error 901.
            System.Diagnostics.Process.Start("http://www.examplehub.example")
        Catch ex As Exception
            MessageBox.Show("An error occured while accessing the Example Hub website.", "Error 901", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
