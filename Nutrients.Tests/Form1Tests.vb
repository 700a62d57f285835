<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs Form1 as the program creates it, shown on the display, on its own copy of
''' sr23.db in a temporary folder.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own freshly named folder,
    ''' and the copy placed in it starts out untouched.
    ''' </summary>
    Private ReadOnly dataDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As Form1

    ''' <summary>
    ''' The order is needed: the database is copied and DataDirectory set before Form1 is created,
    ''' so any ABBREVTableAdapter connection resolves |DataDirectory| to this copy and not to the
    ''' program's own file.
    ''' </summary>
    Public Sub New()
        ' Mono's file dialog opens on the desktop folder once the folder that it last used is gone,
        ' and takes no file name while that folder is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Directory.CreateDirectory(dataDirectory)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sr23.db"), Path.Combine(dataDirectory, "sr23.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", dataDirectory)
        form = New Form1()
        form.Show()
        ' Lets pending window messages run, so the shown form is settled before a test reads its
        ' controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The form is closed and disposed before its folder, copy included, is deleted recursively.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
        Directory.Delete(dataDirectory, True)
    End Sub

    <Fact>
    Public Sub StartListsEveryFoodSortedWithTodaysDate()
        ' GetItemText gives the text each item shows, so the list compares as descriptions
        ' whatever object type the combo box is bound to.
        Dim listed = form.cmbDescription.Items.Cast(Of Object)().Select(Function(item) form.cmbDescription.GetItemText(item))
        Assert.Equal("Nutrient Log", form.Text)
        ' The expected list is every row read straight from the database, sorted by description,
        ' so a missing, doubled or misplaced food fails.
        Assert.Equal(FreshFill().Select(Function(row) row.Shrt_Desc).OrderBy(Function(description) description), listed)
        Assert.Equal(Date.Today, CDate(form.txtDate.Text))
    End Sub

    <Fact>
    Public Sub BrowsingShowsTheFoodAndHidesTheAddButtons()
        ' Scaling apples shows the add buttons. Moving to another food must then show that food's
        ' stored values unscaled and hide the buttons again.
        ScaleFood("APPLES,RAW,WITH SKIN", "0.5")
        Pick("EGG,WHL,RAW,FRSH")
        Assert.Equal({"50", "1 large", "143", "0.72", "0", "3.126", "3.658", "1.911", "372"}, ShownValues())
        Assert.False(AnyAddButtonShown())

        ScaleFood("EGG,WHL,RAW,FRSH", "1")
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("MILK,WHL,3.25% MILKFAT,W/ ADDED VIT D", form.cmbDescription.Text)
        Assert.Equal({"244", "1 cup", "61", "4.8", "0", "1.865", "0.812", "0.195", "10"}, ShownValues())
        Assert.False(AnyAddButtonShown())
    End Sub

    <Fact>
    Public Sub ChangeWeightScalesTheSevenValuesToThePortion()
        ScaleFood("APPLES,RAW,WITH SKIN", "0.5")
        ' The weight and its description stay as stored while the seven values scale with grams
        ' and fraction, as in 52 kcal per 100 g × 182 / 100 × 0.5 = 47.32.
        Assert.Equal({"182", "1 medium", "47.32", "12.5671", "2.184", "0.02548", "0.00637", "0.04641", "0"}, ShownValues())
        Assert.True(form.btnBreakfast.Visible And form.btnLunch.Visible And form.btnDinner.Visible And form.btnSnack.Visible)
        Assert.False(form.ABBREVBindingNavigatorSaveItem.Visible)
    End Sub

    <Fact>
    Public Sub ChangeWeightWithBadInputShowsTheMessageAndChangesNothing()
        ' A fraction that is no number, then a food with empty fatty acid boxes.
        For Each entry In {({"APPLES,RAW,WITH SKIN", "half"}), ({"BEVERAGES,CARBONATED,COLA", "1"})}
            ' Each bad case must raise exactly one message, which is closed, and must leave the
            ' shown values and the hidden buttons as they were.
            Pick(entry(0))
            Dim before = ShownValues()
            form.txtChangeWt.Text = entry(1)
            Assert.True(AnswerDialog(AddressOf form.btnChangeWt.PerformClick, Sub(dialog) dialog.Close()))
            Assert.Equal(before, ShownValues())
            Assert.False(AnyAddButtonShown())
        Next
    End Sub

    <Fact>
    Public Sub AddKeepsTheFoodInItsMealAndEmptiesTheFraction()
        ' Pairs each add button with its meal box. Each add appends the description and a CrLf,
        ' then empties the fraction.
        For Each meal In {(form.btnBreakfast, form.txtBreakfast), (form.btnLunch, form.txtLunch), (form.btnDinner, form.txtDinner), (form.btnSnack, form.txtSnack)}
            ScaleFood("BANANAS,RAW", "1")
            meal.Item1.PerformClick()
            Assert.Equal("BANANAS,RAW" & vbCrLf, meal.Item2.Text)
            Assert.Equal("", form.txtChangeWt.Text)
            Assert.False(AnyAddButtonShown())
        Next

        ' Past the first 11 slots of a meal.
        For count = 2 To 12
            ScaleFood("BANANAS,RAW", "1")
            form.btnSnack.PerformClick()
        Next
        ' The snack box already holds one banana from the first loop, and 11 more are added here,
        ' so 12 lines match. The empty line after the last CrLf matches none.
        Assert.Equal(12, form.txtSnack.Lines.Count(Function(line) line = "BANANAS,RAW"))
    End Sub

    <Fact>
    Public Sub FileSaveWritesTheDayAsCsv()
        ScaleFood("APPLES,RAW,WITH SKIN", "0.5")
        form.btnBreakfast.PerformClick()
        ScaleFood("BANANAS,RAW", "1")
        form.btnBreakfast.PerformClick()
        ScaleFood("EGG,WHL,RAW,FRSH", "2")
        form.btnDinner.PerformClick()
        Dim csv As String = Path.Combine(dataDirectory, "day.csv")
        ' Types the path into the file dialog's focused control and presses its accept button.
        Dim chooseCsv As Action(Of Form) = Sub(dialog)
                                               dialog.ActiveControl.Text = csv
                                               dialog.AcceptButton.PerformClick()
                                           End Sub

        Assert.True(AnswerDialog(AddressOf form.SaveToolStripMenuItem1.PerformClick, chooseCsv))

        ' Descriptions have their commas turned into colons so that fields stay apart. Grams are
        ' the portion's, as in 182 × 0.5 = 91 and 50 × 2 = 100. Totals leave the gram column
        ' empty. Empty meals have only a heading, and DayTotals sums the meals, as in 152.34 + 143
        ' = 295.34.
        Assert.Equal({"Date is" & form.txtDate.Text,
                      "Description, GramWeight, Calories, Carbohydrates, Fiber, FatSat, FatMono, FatPoly, Cholesterol",
                      "Breakfast",
                      "APPLES:RAW:WITH SKIN, 91, 47.32, 12.5671, 2.184, 0.02548, 0.00637, 0.04641, 0",
                      "BANANAS:RAW, 118, 105.02, 26.9512, 3.068, 0.13216, 0.03776, 0.08614, 0",
                      "BreakfastTotals,, 152.34, 39.5183, 5.252, 0.15764, 0.04413, 0.13255, 0",
                      "Lunch",
                      "Dinner",
                      "EGG:WHL:RAW:FRSH, 100, 143, 0.72, 0, 3.126, 3.658, 1.911, 372",
                      "DinnerTotals,, 143, 0.72, 0, 3.126, 3.658, 1.911, 372",
                      "Snack",
                      "DayTotals,, 295.34, 40.2383, 5.252, 3.28364, 3.70213, 2.04355, 372"}, File.ReadAllLines(csv))

        ' The chosen file is held open by another program: once overwriting is confirmed, a
        ' message in place of a crash.
        Using File.Open(csv, FileMode.Open, FileAccess.Read, FileShare.None)
            ' Three dialogs in turn are expected: the file chooser, the overwrite confirmation,
            ' which is accepted, and the error message, which is closed.
            Assert.True(AnswerDialog(AddressOf form.SaveToolStripMenuItem1.PerformClick, chooseCsv,
                                     Sub(dialog) dialog.AcceptButton.PerformClick(),
                                     Sub(dialog) dialog.Close()))
        End Using
    End Sub

    <Fact>
    Public Sub SaveDataWritesAnEditAndADeleteToTheDatabase()
        ' Deletes one food and edits another through the form, then saves both with the
        ' navigator's save button.
        Pick("RICE,WHITE,LONG-GRAIN,REG,CKD")
        form.BindingNavigatorDeleteItem.PerformClick()
        Pick("ALMONDS")
        form.Energ_KcalTextBox.Focus()
        form.Energ_KcalTextBox.Text = "580"
        form.ABBREVBindingNavigatorSaveItem.PerformClick()

        ' A new adapter reads the database itself, so these checks see what was written and not
        ' the form's DataSet.
        Dim saved = FreshFill()
        Assert.Equal(580, saved.FindByNDB_No("12061").Energ_Kcal)
        Assert.Null(saved.FindByNDB_No("20045"))
        Assert.Equal(7, saved.Count)
    End Sub

    <Fact>
    Public Sub ASaveThatFailsPartWayWritesNothing()
        Dim foods = form.Sr23DataSet.ABBREV
        foods.FindByNDB_No("09003").Energ_Kcal = 60
        ' Taken out of the DataSet only, so the database still holds its NDB_No.
        foods.RemoveABBREVRow(foods.FindByNDB_No("01123"))
        foods.AddABBREVRow("01123", "EGG,COPY", 1, 0, 0, 0, 0, 0, 0, 1, "1 egg", 1, "1 egg")
        ' With updates first, the UPDATE has run inside the transaction before the INSERT fails,
        ' so the check below shows that the rollback undid work already done.
        form.TableAdapterManager.UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete

        Assert.ThrowsAny(Of Exception)(Function() form.TableAdapterManager.UpdateAll(form.Sr23DataSet))

        ' The stored kcal keeps its old 52 and the original egg row remains. The DataSet still has
        ' its changes, because AcceptChanges runs only after a commit.
        Dim saved = FreshFill()
        Assert.Equal(52, saved.FindByNDB_No("09003").Energ_Kcal)
        Assert.Equal("EGG,WHL,RAW,FRSH", saved.FindByNDB_No("01123").Shrt_Desc)
        Assert.True(form.Sr23DataSet.HasChanges())
    End Sub

    Private Sub Pick(description As String)
        ' FindStringExact gives -1 for an unknown description, which leaves no food selected
        ' instead of failing here.
        form.cmbDescription.SelectedIndex = form.cmbDescription.FindStringExact(description)
    End Sub

    Private Sub ScaleFood(description As String, fraction As String)
        Pick(description)
        form.txtChangeWt.Text = fraction
        form.btnChangeWt.PerformClick()
    End Sub

    Private Function ShownValues() As String()
        ' The order is weight, weight description, then the seven nutrient values, matching the
        ' expected arrays in the tests.
        Return {form.GmWt_1TextBox.Text, form.GmWt_Desc1TextBox.Text, form.Energ_KcalTextBox.Text, form.CarbohydrtTextBox.Text, form.Fiber_TDTextBox.Text, form.FA_SatTextBox.Text, form.FA_MonoTextBox.Text, form.FA_PolyTextBox.Text, form.CholestrlTextBox.Text}
    End Function

    Private Function AnyAddButtonShown() As Boolean
        Return form.btnBreakfast.Visible Or form.btnLunch.Visible Or form.btnDinner.Visible Or form.btnSnack.Visible
    End Function

    Private Function FreshFill() As sr23DataSet.ABBREVDataTable
        Dim table As New sr23DataSet.ABBREVDataTable()
        Call New ABBREVTableAdapter().Fill(table)
        Return table
    End Function

    ''' <summary>
    ''' Runs act, which opens modal dialogs one after another, and answers each in turn from timers
    ''' on this thread. Returns whether every answer met its dialog.
    ''' </summary>
    Private Function AnswerDialog(act As Action, ParamArray answers As Action(Of Form)()) As Boolean
        ' Counts the dialogs found. It also picks the answer for each, since answers are used in
        ' order.
        Dim met As Integer = 0
        ' Starts with the main form so that only windows opened by act count as dialogs.
        Dim answered As New List(Of Form) From {form}
        Dim timers As New List(Of Timer)
        ' Declared first so the lambda can start a further watcher from inside a tick.
        Dim watch As Action = Nothing
        watch = Sub()
                    ' A WinForms timer ticks on this thread. A modal dialog's message loop still
                    ' runs it while act is blocked.
                    Dim timer As New Timer With {.Interval = 100}
                    timers.Add(timer)
                    AddHandler timer.Tick, Sub()
                                               Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) Not answered.Contains(open) AndAlso open.Visible)
                                               If dialog IsNot Nothing Then
                                                   ' Stopped before answering so that the same dialog
                                                   ' is not met twice.
                                                   timer.Stop()
                                                   answered.Add(dialog)
                                                   met += 1
                                                   Dim answer = answers(met - 1)
                                                   ' A new timer watches for the next dialog, as this tick lasts as long as any dialog that the answer opens.
                                                   If met < answers.Length Then watch()
                                                   answer(dialog)
                                               End If
                                           End Sub
                    timer.Start()
                End Sub
        watch()
        ' Returns once every modal dialog it opened has been closed.
        act()
        ' Disposing stops any watcher still waiting when fewer dialogs came than answers, and the
        ' result is then false.
        timers.ForEach(Sub(timer) timer.Dispose())
        Return met = answers.Length
    End Function
End Class
