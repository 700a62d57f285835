' Lets the user pick a food from the ABBREV table loaded into Sr23DataSet, scale its nutrient
' values by a multiple of its listed gram weight, and file the scaled food under breakfast, lunch,
' dinner or snack. Each meal keeps its own Food array and count. A successful scaling shows the
' four add buttons, and an add or a change of food hides them. Saving walks the four arrays in
' turn and writes each food plus a per-meal totals row to a comma-separated file, then a day total
' summed from the four meal totals. NutrientType supplies the 0 to 6 indexes that every totals
' array shares.
Imports System.IO
Public Class Form1
    ''' <summary>
    ''' Upper bound 10 gives slots 0 to 10 to start with; an add that finds them full grows the
    ''' array by one. Each count below is the next free slot in its array.
    ''' </summary>
    Dim Breakfast(10) As Food
    Dim Lunch(10) As Food
    Dim Dinner(10) As Food
    Dim Snack(10) As Food
    Dim Breakcnt As Integer = 0
    Dim Lunchcnt As Integer = 0
    Dim Dinnercnt As Integer = 0
    Dim Snackcnt As Integer = 0
    ''' <summary>
    ''' Upper bound 6 gives seven slots, one per NutrientType value from Calories to Cholesterol.
    ''' Gram weight is written per food but never totalled.
    ''' </summary>
    Dim BreakfastTotals(6) As Double
    Dim LunchTotals(6) As Double
    Dim DinnerTotals(6) As Double
    Dim SnackTotals(6) As Double
    ''' <summary>
    ''' Filled only during a save, as the slot-by-slot sum of the four meal totals.
    ''' </summary>
    Dim DayTotals(6) As Double

    Private Sub ABBREVBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)

        Me.Validate()
        Me.ABBREVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Sr23DataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the ABBREV table into the data set, so the form's food fields have rows to show
        ' before anything is scaled or added.
        Me.ABBREVTableAdapter.Fill(Me.Sr23DataSet.ABBREV)


        ' Now.Date drops the time of day, so the box shows today's date alone; the save writes
        ' this text as the file's first line.
        txtDate.Text = Now.Date


    End Sub


    Private Sub ABBREVBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ABBREVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Sr23DataSet)

    End Sub
    Private Sub btnChangeWt_Click(sender As Object, e As EventArgs) Handles btnChangeWt.Click

        ' The navigator's save item commits edits back through TableAdapterManager, and the scaled
        ' numbers are about to be written into these same text boxes; nothing in this class shows
        ' the item again.
        ABBREVBindingNavigatorSaveItem.Visible = False
        Try
            ' Each nutrient becomes value * ChangeWt * GmWt / 100. For example, 52 kcal with a
            ' gram weight of 182 and a multiple of 0.5 gives 52 * 0.5 * 182 / 100 = 47.32.
            Dim ChangeWt As Double = Convert.ToDouble(txtChangeWt.Text)
            Dim GmWt As Double = Convert.ToDouble(GmWt_1TextBox.Text)
            Dim Calories As Double = Convert.ToDouble(Energ_KcalTextBox.Text)
            Dim Carbos As Double = Convert.ToDouble(CarbohydrtTextBox.Text)
            Dim Fiber As Double = Convert.ToDouble(Fiber_TDTextBox.Text)
            Dim FatSat As Double = Convert.ToDouble(FA_SatTextBox.Text)
            Dim FatMono As Double = Convert.ToDouble(FA_MonoTextBox.Text)
            Dim FatPoly As Double = Convert.ToDouble(FA_PolyTextBox.Text)
            Dim Cholesterol As Double = Convert.ToDouble(CholestrlTextBox.Text)

            Calories = Calories * ChangeWt * GmWt / 100.0
            ' The result replaces the box's value, so pressing the button again scales the already
            ' scaled number. GmWt_1TextBox and txtChangeWt are left as they were, and the add
            ' handlers read both.
            Energ_KcalTextBox.Text = Calories

            Carbos = Carbos * ChangeWt * GmWt / 100.0
            CarbohydrtTextBox.Text = Carbos

            Fiber = Fiber * ChangeWt * GmWt / 100.0
            Fiber_TDTextBox.Text = Fiber

            FatSat = FatSat * ChangeWt * GmWt / 100.0
            FA_SatTextBox.Text = FatSat

            FatMono = FatMono * ChangeWt * GmWt / 100.0
            FA_MonoTextBox.Text = FatMono

            FatPoly = FatPoly * ChangeWt * GmWt / 100.0
            FA_PolyTextBox.Text = FatPoly

            Cholesterol = Cholesterol * ChangeWt * GmWt / 100.0
            CholestrlTextBox.Text = Cholesterol

            ' The add buttons appear only after a successful scaling. Picking another food, or
            ' adding this one, hides them again.
            AddButtonsOn()

        Catch ex As Exception
            ' Every conversion runs before the first write, so a blank or non-numeric box leaves
            ' all the values unchanged and skips AddButtonsOn.
            MessageBox.Show("Enter a fraction of GmWtDesc. If any textboxes are empty, put in zeros")

        End Try

    End Sub
    Private Sub AddButtonsOn()

        btnBreakfast.Visible = True
        btnLunch.Visible = True
        btnDinner.Visible = True
        btnSnack.Visible = True
    End Sub

    Private Sub AddButtonOff()

        btnBreakfast.Visible = False
        btnLunch.Visible = False
        btnDinner.Visible = False
        btnSnack.Visible = False


    End Sub
    ''' <summary>
    ''' Builds a Food from whatever the boxes hold now: scaled nutrients, the unscaled gram weight,
    ''' and the multiple as the last argument. Commas in the description become colons so the saved
    ''' row keeps one description column, while the on-screen list shows the text unchanged.
    ''' </summary>
    Private Sub btnBreakfast_Click(sender As Object, e As EventArgs) Handles btnBreakfast.Click

        ' With the starting upper bound of 10, the twelfth add finds Breakcnt = 11 > 10 and redims
        ' to 0..11, keeping the eleven existing entries.
        If Breakcnt > UBound(Breakfast) Then ReDim Preserve Breakfast(Breakcnt)
        Breakfast(Breakcnt) = New Food(cmbDescription.Text.Replace(",", ":"), Convert.ToDouble(GmWt_1TextBox.Text), GmWt_Desc1TextBox.Text, Convert.ToDouble(Energ_KcalTextBox.Text), Convert.ToDouble(CarbohydrtTextBox.Text), Convert.ToDouble(Fiber_TDTextBox.Text), Convert.ToDouble(FA_SatTextBox.Text), Convert.ToDouble(FA_MonoTextBox.Text), Convert.ToDouble(FA_PolyTextBox.Text), Convert.ToDouble(CholestrlTextBox.Text), Convert.ToDouble(txtChangeWt.Text))
        txtBreakfast.AppendText(cmbDescription.Text & vbCrLf)
        Breakcnt = Breakcnt + 1
        ' Clearing the multiple means the next food needs a new value typed in before it can be
        ' scaled.
        txtChangeWt.Text = ""
        AddButtonOff()

    End Sub

    ''' <summary>
    ''' Same steps as the breakfast add, using the Lunch array, Lunchcnt and txtLunch.
    ''' </summary>
    Private Sub btnLunch_Click(sender As Object, e As EventArgs) Handles btnLunch.Click

        If Lunchcnt > UBound(Lunch) Then ReDim Preserve Lunch(Lunchcnt)
        Lunch(Lunchcnt) = New Food(cmbDescription.Text.Replace(",", ":"), Convert.ToDouble(GmWt_1TextBox.Text), GmWt_Desc1TextBox.Text, Convert.ToDouble(Energ_KcalTextBox.Text), Convert.ToDouble(CarbohydrtTextBox.Text), Convert.ToDouble(Fiber_TDTextBox.Text), Convert.ToDouble(FA_SatTextBox.Text), Convert.ToDouble(FA_MonoTextBox.Text), Convert.ToDouble(FA_PolyTextBox.Text), Convert.ToDouble(CholestrlTextBox.Text), Convert.ToDouble(txtChangeWt.Text))
        txtLunch.AppendText(cmbDescription.Text & vbCrLf)
        Lunchcnt = Lunchcnt + 1
        txtChangeWt.Text = ""
        AddButtonOff()

    End Sub

    ''' <summary>
    ''' Same steps as the breakfast add, using the Dinner array, Dinnercnt and txtDinner.
    ''' </summary>
    Private Sub btnDinner_Click(sender As Object, e As EventArgs) Handles btnDinner.Click

        If Dinnercnt > UBound(Dinner) Then ReDim Preserve Dinner(Dinnercnt)
        Dinner(Dinnercnt) = New Food(cmbDescription.Text.Replace(",", ":"), Convert.ToDouble(GmWt_1TextBox.Text), GmWt_Desc1TextBox.Text, Convert.ToDouble(Energ_KcalTextBox.Text), Convert.ToDouble(CarbohydrtTextBox.Text), Convert.ToDouble(Fiber_TDTextBox.Text), Convert.ToDouble(FA_SatTextBox.Text), Convert.ToDouble(FA_MonoTextBox.Text), Convert.ToDouble(FA_PolyTextBox.Text), Convert.ToDouble(CholestrlTextBox.Text), Convert.ToDouble(txtChangeWt.Text))
        txtDinner.AppendText(cmbDescription.Text & vbCrLf)
        Dinnercnt = Dinnercnt + 1
        txtChangeWt.Text = ""
        AddButtonOff()

    End Sub

    ''' <summary>
    ''' Same steps as the breakfast add, using the Snack array, Snackcnt and txtSnack.
    ''' </summary>
    Private Sub btnSnack_Click(sender As Object, e As EventArgs) Handles btnSnack.Click

        If Snackcnt > UBound(Snack) Then ReDim Preserve Snack(Snackcnt)
        Snack(Snackcnt) = New Food(cmbDescription.Text.Replace(",", ":"), Convert.ToDouble(GmWt_1TextBox.Text), GmWt_Desc1TextBox.Text, Convert.ToDouble(Energ_KcalTextBox.Text), Convert.ToDouble(CarbohydrtTextBox.Text), Convert.ToDouble(Fiber_TDTextBox.Text), Convert.ToDouble(FA_SatTextBox.Text), Convert.ToDouble(FA_MonoTextBox.Text), Convert.ToDouble(FA_PolyTextBox.Text), Convert.ToDouble(CholestrlTextBox.Text), Convert.ToDouble(txtChangeWt.Text))
        txtSnack.AppendText(cmbDescription.Text & vbCrLf)
        Snackcnt = Snackcnt + 1
        txtChangeWt.Text = ""
        AddButtonOff()

    End Sub

    Private Sub SaveToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem1.Click

        SaveFD.InitialDirectory = "C:\Users\Sample\Documents"
        SaveFD.Filter = "Text Files|*.csv"
        ' Cancelling the dialog leaves both the file and the totals arrays untouched.
        If SaveFD.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim indexer As Integer
        ' The totals are zeroed on every save. Without this, a second save would add every food
        ' onto the sums from the first save.
        For indexer = 0 To 6
            BreakfastTotals(indexer) = 0
            LunchTotals(indexer) = 0
            DinnerTotals(indexer) = 0
            SnackTotals(indexer) = 0
        Next indexer

        Dim fs As System.IO.StreamWriter = Nothing
        Try
            ' This constructor creates the file or overwrites an existing one, rather than
            ' appending to it.
            fs = New System.IO.StreamWriter(SaveFD.FileName)

            fs.WriteLine("Date is" & txtDate.Text)
            ' Each food row below follows this column order: description, then the scaled values
            ' read from the Food getters.
            fs.WriteLine("Description, GramWeight, Calories, Carbohydrates, Fiber, FatSat, FatMono, FatPoly, Cholesterol")



            fs.WriteLine("Breakfast")
            ' The meal label is always written, but food rows and the totals row appear only when
            ' the meal has entries. A totals row begins with an empty second field, so its seven
            ' sums sit under Calories through Cholesterol and GramWeight stays blank.
            If (Breakcnt <> 0) Then
                ' The loop runs from the first slot to the last filled one.
                For index As Integer = 0 To (Breakcnt - 1)

                    fs.WriteLine(Breakfast(index).GetDescription + ", " + Breakfast(index).GetGMWeight.ToString + ", " + Breakfast(index).GetKCal.ToString + ", " + Breakfast(index).GetCarbohydrates.ToString + ", " + Breakfast(index).GetFiber.ToString + ", " + Breakfast(index).GetFatSat.ToString + ", " + Breakfast(index).GetFatMono.ToString + ", " + Breakfast(index).GetFatPoly.ToString + ", " + Breakfast(index).GetCholesterol.ToString)
                    ' The NutrientType member serves as the array index, so each sum lands in the
                    ' slot that the totals row later reads by the same name.
                    BreakfastTotals(NutrientType.Calories) += Breakfast(index).GetKCal
                    BreakfastTotals(NutrientType.Carbohydrates) += Breakfast(index).GetCarbohydrates
                    BreakfastTotals(NutrientType.Fiber) += Breakfast(index).GetFiber
                    BreakfastTotals(NutrientType.FatSat) += Breakfast(index).GetFatSat
                    BreakfastTotals(NutrientType.FatMono) += Breakfast(index).GetFatMono
                    BreakfastTotals(NutrientType.FatPoly) += Breakfast(index).GetFatPoly
                    BreakfastTotals(NutrientType.Cholesterol) += Breakfast(index).GetCholesterol

                Next index

                'Add Breakfast Totals to CSV File

                fs.WriteLine("BreakfastTotals,, " + BreakfastTotals(NutrientType.Calories).ToString + ", " + BreakfastTotals(NutrientType.Carbohydrates).ToString + ", " + BreakfastTotals(NutrientType.Fiber).ToString + ", " + BreakfastTotals(NutrientType.FatSat).ToString + ", " + BreakfastTotals(NutrientType.FatMono).ToString + ", " + BreakfastTotals(NutrientType.FatPoly).ToString + ", " + BreakfastTotals(NutrientType.Cholesterol).ToString)

            End If


            ' An empty lunch writes only this label. Its totals stay at zero from the reset above,
            ' so it adds nothing to the day total.
            fs.WriteLine("Lunch")
            If (Lunchcnt <> 0) Then
                For index As Integer = 0 To (Lunchcnt - 1)

                    fs.WriteLine(Lunch(index).GetDescription + ", " + Lunch(index).GetGMWeight.ToString + ", " + Lunch(index).GetKCal.ToString + ", " + Lunch(index).GetCarbohydrates.ToString + ", " + Lunch(index).GetFiber.ToString + ", " + Lunch(index).GetFatSat.ToString + ", " + Lunch(index).GetFatMono.ToString + ", " + Lunch(index).GetFatPoly.ToString + ", " + Lunch(index).GetCholesterol.ToString)
                    LunchTotals(NutrientType.Calories) += Lunch(index).GetKCal
                    LunchTotals(NutrientType.Carbohydrates) += Lunch(index).GetCarbohydrates
                    LunchTotals(NutrientType.Fiber) += Lunch(index).GetFiber
                    LunchTotals(NutrientType.FatSat) += Lunch(index).GetFatSat
                    LunchTotals(NutrientType.FatMono) += Lunch(index).GetFatMono
                    LunchTotals(NutrientType.FatPoly) += Lunch(index).GetFatPoly
                    LunchTotals(NutrientType.Cholesterol) += Lunch(index).GetCholesterol

                Next index
                'Add Lunch Totals to CSV File

                fs.WriteLine("LunchTotals,, " + LunchTotals(NutrientType.Calories).ToString + ", " + LunchTotals(NutrientType.Carbohydrates).ToString + ", " + LunchTotals(NutrientType.Fiber).ToString + ", " + LunchTotals(NutrientType.FatSat).ToString + ", " + LunchTotals(NutrientType.FatMono).ToString + ", " + LunchTotals(NutrientType.FatPoly).ToString + ", " + LunchTotals(NutrientType.Cholesterol).ToString)
            End If

            ' The dinner section follows the same pattern: label, food rows, then a totals row
            ' only if Dinnercnt is nonzero.
            fs.WriteLine("Dinner")
            If (Dinnercnt <> 0) Then
                For index As Integer = 0 To (Dinnercnt - 1)

                    fs.WriteLine(Dinner(index).GetDescription + ", " + Dinner(index).GetGMWeight.ToString + ", " + Dinner(index).GetKCal.ToString + ", " + Dinner(index).GetCarbohydrates.ToString + ", " + Dinner(index).GetFiber.ToString + ", " + Dinner(index).GetFatSat.ToString + ", " + Dinner(index).GetFatMono.ToString + ", " + Dinner(index).GetFatPoly.ToString + ", " + Dinner(index).GetCholesterol.ToString)
                    DinnerTotals(NutrientType.Calories) += Dinner(index).GetKCal
                    DinnerTotals(NutrientType.Carbohydrates) += Dinner(index).GetCarbohydrates
                    DinnerTotals(NutrientType.Fiber) += Dinner(index).GetFiber
                    DinnerTotals(NutrientType.FatSat) += Dinner(index).GetFatSat
                    DinnerTotals(NutrientType.FatMono) += Dinner(index).GetFatMono
                    DinnerTotals(NutrientType.FatPoly) += Dinner(index).GetFatPoly
                    DinnerTotals(NutrientType.Cholesterol) += Dinner(index).GetCholesterol

                Next index
                'Add Dinner Totals to CSV File

                fs.WriteLine("DinnerTotals,, " + DinnerTotals(NutrientType.Calories).ToString + ", " + DinnerTotals(NutrientType.Carbohydrates).ToString + ", " + DinnerTotals(NutrientType.Fiber).ToString + ", " + DinnerTotals(NutrientType.FatSat).ToString + ", " + DinnerTotals(NutrientType.FatMono).ToString + ", " + DinnerTotals(NutrientType.FatPoly).ToString + ", " + DinnerTotals(NutrientType.Cholesterol).ToString)

            End If

            ' The snack section is handled the same way and is the last meal section before the
            ' day total.
            fs.WriteLine("Snack")
            If (Snackcnt <> 0) Then
                For index As Integer = 0 To (Snackcnt - 1)

                    fs.WriteLine(Snack(index).GetDescription + ", " + Snack(index).GetGMWeight.ToString + ", " + Snack(index).GetKCal.ToString + ", " + Snack(index).GetCarbohydrates.ToString + ", " + Snack(index).GetFiber.ToString + ", " + Snack(index).GetFatSat.ToString + ", " + Snack(index).GetFatMono.ToString + ", " + Snack(index).GetFatPoly.ToString + ", " + Snack(index).GetCholesterol.ToString)
                    SnackTotals(NutrientType.Calories) += Snack(index).GetKCal
                    SnackTotals(NutrientType.Carbohydrates) += Snack(index).GetCarbohydrates
                    SnackTotals(NutrientType.Fiber) += Snack(index).GetFiber
                    SnackTotals(NutrientType.FatSat) += Snack(index).GetFatSat
                    SnackTotals(NutrientType.FatMono) += Snack(index).GetFatMono
                    SnackTotals(NutrientType.FatPoly) += Snack(index).GetFatPoly
                    SnackTotals(NutrientType.Cholesterol) += Snack(index).GetCholesterol

                Next index
                'Add Snack Totals to CSV File

                fs.WriteLine("SnackTotals,, " + SnackTotals(NutrientType.Calories).ToString + ", " + SnackTotals(NutrientType.Carbohydrates).ToString + ", " + SnackTotals(NutrientType.Fiber).ToString + ", " + SnackTotals(NutrientType.FatSat).ToString + ", " + SnackTotals(NutrientType.FatMono).ToString + ", " + SnackTotals(NutrientType.FatPoly).ToString + ", " + SnackTotals(NutrientType.Cholesterol).ToString)

            End If

            ' DayTotals is fully overwritten here, so it needs no reset. For example, breakfast
            ' 300 kcal, no lunch, dinner 600 and snack 100 give DayTotals(0) = 300 + 0 + 600 + 100
            ' = 1000.
            For index2 As Integer = 0 To 6

                DayTotals(index2) = BreakfastTotals(index2) + LunchTotals(index2) + DinnerTotals(index2) + SnackTotals(index2)

            Next index2

            fs.WriteLine("DayTotals,, " + DayTotals(NutrientType.Calories).ToString + ", " + DayTotals(NutrientType.Carbohydrates).ToString + ", " + DayTotals(NutrientType.Fiber).ToString + ", " + DayTotals(NutrientType.FatSat).ToString + ", " + DayTotals(NutrientType.FatMono).ToString + ", " + DayTotals(NutrientType.FatPoly).ToString + ", " + DayTotals(NutrientType.Cholesterol).ToString)


        Catch ex As Exception
            ' Any lines written before the failure stay in the file, so it can end part way
            ' through a section.
            MessageBox.Show("The day could not be saved: " & ex.Message)
        End Try
        ' Close runs after both success and failure, flushing buffered lines to disk and releasing
        ' the file. fs is still Nothing when the StreamWriter constructor itself failed.
        If fs IsNot Nothing Then fs.Close()

    End Sub


    Private Sub cmbDescription_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDescription.SelectedIndexChanged


        AddButtonOff()


    End Sub

    ''' <summary>
    ''' ValidateChildren and EndEdit commit pending edits in the bound controls and the current row, so
    ''' UpdateAll sees them.
    ''' </summary>
    Private Sub ABBREVBindingNavigatorSaveItem_Click_2(sender As Object, e As EventArgs) Handles ABBREVBindingNavigatorSaveItem.Click

        Me.ValidateChildren()
        Me.ABBREVBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Sr23DataSet)

    End Sub

    ''' <summary>
    ''' Each value doubles as a slot index in the totals arrays, whose upper bound of 6 and the
    ''' day-total loop's bound of 6 both match Cholesterol = 6. A new nutrient would need all three
    ''' extended together.
    ''' </summary>
    Public Enum NutrientType As Integer
        Calories = 0
        Carbohydrates = 1
        Fiber = 2
        FatSat = 3
        FatMono = 4
        FatPoly = 5
        Cholesterol = 6
    End Enum
End Class
