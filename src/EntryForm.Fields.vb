' Shows the recordset's current row in the form's text boxes, and blanks those boxes again.
' LoadRecord first copies a fixed set of columns into their boxes, then compares the category
' column with a series of resource strings. A matching block routes the shared value column
' (resource 136299111) into one category-specific box and blanks most of the others, so the
' category decides what is finally visible. Every read goes through GetRecordset, so the recordset
' must already sit on the wanted row before LoadRecord runs. ClearFields blanks most of the same
' boxes without touching the recordset.
Partial Friend NotInheritable Class EntryForm
    Inherits Form

    ''' <summary>
    ''' Reads only the row under the cursor and never moves it, so callers position the recordset
    ''' first and then call this to refresh the boxes; no box is cleared before writing, so anything
    ''' not written here keeps its earlier text.
    ''' </summary>
    Public Sub LoadRecord()
        ' With no current row, either BOF or EOF is true (both are true for an empty recordset),
        ' and the empty Then branch leaves every box unchanged; `Or` evaluates both tests, so
        ' GetRecordset is called twice.
        If GetRecordset().BOF = True Or GetRecordset().EOF = True Then

        Else
            ' Concatenating with String.Empty turns the field's Object value into text for the
            ' Text property; a Null column comes out as an empty string rather than failing.
            GetProjectNoTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136284654)).Value & String.Empty
            GetCountTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136307981)).Value & String.Empty

            ' These assignments run for every record before any category test, and the blocks
            ' below then overwrite many of them; moving them after the blocks would bring back
            ' values that a category is meant to hide.
            Slot02().Text = GetRecordset().Fields(ResourceStrings.GetString(136299162)).Value & String.Empty
            GetCompanyNameTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136308005)).Value & String.Empty
            Slot04().Text = GetRecordset().Fields(ResourceStrings.GetString(136302718)).Value & String.Empty
            Slot01().Text = GetRecordset().Fields(ResourceStrings.GetString(136308217)).Value & String.Empty
            Slot23().Text = GetRecordset().Fields(ResourceStrings.GetString(136308029)).Value & String.Empty
            Slot17().Text = GetRecordset().Fields(ResourceStrings.GetString(136303245)).Value & String.Empty
            Slot19().Text = GetRecordset().Fields(ResourceStrings.GetString(136304354)).Value & String.Empty
            Slot06().Text = GetRecordset().Fields(ResourceStrings.GetString(136302907)).Value & String.Empty
            Slot15().Text = GetRecordset().Fields(ResourceStrings.GetString(136314714)).Value & String.Empty
            ' categoryTextBox shows the category field itself, the same field every category test
            ' below reads.
            categoryTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value & String.Empty
            Slot26().Text = GetRecordset().Fields(ResourceStrings.GetString(136299144)).Value & String.Empty
            Slot27().Text = GetRecordset().Fields(ResourceStrings.GetString(136308179)).Value & String.Empty
            Slot28().Text = GetRecordset().Fields(ResourceStrings.GetString(136308058)).Value & String.Empty
            Slot21().Text = GetRecordset().Fields(ResourceStrings.GetString(136304015)).Value & String.Empty
            Slot09().Text = GetRecordset().Fields(ResourceStrings.GetString(136311462)).Value & String.Empty
            Slot22().Text = GetRecordset().Fields(ResourceStrings.GetString(136301962)).Value & String.Empty
            ' Name and value are loaded here for all records, but every category block except the
            ' last blanks them again, and the last block reloads the same two columns.
            GetNameTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136311298)).Value & String.Empty
            GetValueTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136311682)).Value & String.Empty
            ' Each category test is a separate If, not ElseIf, so every block whose string equals
            ' the category column runs, in order from here down. For a category that matches none
            ' of them, the boxes filled only inside blocks (Slot05, Slot07, Slot16, Slot20, the
            ' supplier, year, search and key boxes, and Slot08 and Slot11 to Slot14) are not
            ' written and keep the previous record's text. The comparison is on the raw field
            ' value, using VB's `=` on Object.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136303547) Then
                ' The first category puts the shared value column into Slot05. Slot04 is not in
                ' this block's blank list, so it keeps the value loaded from its own column above.
                Slot05().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty

                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot21().Text = String.Empty
                Slot09().Text = String.Empty
                Slot22().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty

            End If

            ' Here the shared value goes to Slot16, and Slot15 is the common box this block leaves
            ' filled, since it is missing from the blank list.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136306095) Then
                Slot16().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot21().Text = String.Empty
                Slot09().Text = String.Empty
                Slot22().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty

            End If

            ' Slot07 takes the shared value in this category; Slot06 keeps its unconditional value
            ' because this block does not blank it.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136302967) Then
                Slot07().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot21().Text = String.Empty
                Slot09().Text = String.Empty
                Slot22().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty
            End If


            ' The supplier account box shows the shared value for this category, and Slot17 is the
            ' common box that stays filled.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136303314) Then
                GetSupplierAccountTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot21().Text = String.Empty
                Slot09().Text = String.Empty
                Slot22().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty
            End If

            ' Slot20 gets the shared value here, and Slot19 is left with the value loaded before
            ' the tests.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136304250) Then
                Slot20().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot21().Text = String.Empty
                Slot09().Text = String.Empty
                Slot22().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty
            End If

            ' This category routes the shared value nowhere; it only blanks boxes. Slot21, Slot09
            ' and Slot22 are not in its list, so those three keep their common values and are the
            ' only record-specific boxes besides the always-kept ones.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136304029) Then
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty
            End If


            ' In this category the shared value goes to the year box, and five further columns
            ' fill Slot11 to Slot14 and Slot08. Slot21 and Slot09 are kept, while Slot22 is
            ' blanked.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136299239) Then
                GetYearTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot22().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                Slot11().Text = GetRecordset().Fields(ResourceStrings.GetString(136302010)).Value & String.Empty
                Slot12().Text = GetRecordset().Fields(ResourceStrings.GetString(136311800)).Value & String.Empty
                Slot14().Text = GetRecordset().Fields(ResourceStrings.GetString(136311765)).Value & String.Empty
                ' Slot13 reads the same column that was loaded into Slot22 above; because Slot22
                ' is blanked a few lines earlier, that value appears only in Slot13 for this
                ' category.
                Slot13().Text = GetRecordset().Fields(ResourceStrings.GetString(136301962)).Value & String.Empty
                Slot08().Text = GetRecordset().Fields(ResourceStrings.GetString(136301972)).Value & String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty
            End If

            ' This category fills two boxes: the search box from its own column and the key box
            ' from the shared value column. As in the other late blocks, Slot21 and Slot09 are not
            ' blanked.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136304478) Then
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot22().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetSearchTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136304427)).Value & String.Empty
                GetKeyTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136299111)).Value & String.Empty
                GetNameTextBox().Text = String.Empty
                GetValueTextBox().Text = String.Empty

            End If

            ' Name and value are blanked by every earlier category block, so reloading them here
            ' from the same columns used above only restores what the unconditional part wrote.
            ' The shared value column is not read in this block.
            If GetRecordset().Fields(ResourceStrings.GetString(136299259)).Value = ResourceStrings.GetString(136296277) Then
                ' This category keeps Slot21 and Slot09 from above.
                Slot04().Text = String.Empty
                Slot05().Text = String.Empty
                Slot06().Text = String.Empty
                Slot07().Text = String.Empty
                Slot15().Text = String.Empty
                Slot16().Text = String.Empty
                Slot17().Text = String.Empty
                GetSupplierAccountTextBox().Text = String.Empty
                Slot19().Text = String.Empty
                Slot20().Text = String.Empty
                Slot22().Text = String.Empty
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetYearTextBox().Text = String.Empty
                GetSearchTextBox().Text = String.Empty
                GetKeyTextBox().Text = String.Empty
                GetNameTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136311298)).Value & String.Empty
                GetValueTextBox().Text = GetRecordset().Fields(ResourceStrings.GetString(136311682)).Value & String.Empty

                ' These blank the same five slots and year box as the lines just above; the
                ' outcome matches doing it once.
                Slot11().Text = String.Empty
                Slot12().Text = String.Empty
                Slot14().Text = String.Empty
                Slot13().Text = String.Empty
                Slot08().Text = String.Empty
                GetYearTextBox().Text = String.Empty

            End If

        End If

    End Sub

    ''' <summary>
    ''' Blanks the record boxes without touching the recordset, which stays on its current row. The
    ''' project number, year, search and key boxes are not in this list, so they keep their text
    ''' after a call.
    ''' </summary>
    Public Sub ClearFields()
        Slot02().Text = String.Empty
        GetCompanyNameTextBox().Text = String.Empty
        Slot04().Text = String.Empty
        Slot01().Text = String.Empty
        Slot23().Text = String.Empty
        ' The category box is cleared along with the rest, so after this call no box shows which
        ' category the last loaded record had.
        categoryTextBox().Text = String.Empty
        Slot26().Text = String.Empty
        Slot27().Text = String.Empty
        Slot28().Text = String.Empty
        Slot05().Text = String.Empty
        Slot21().Text = String.Empty
        Slot09().Text = String.Empty
        Slot22().Text = String.Empty
        Slot06().Text = String.Empty
        Slot07().Text = String.Empty
        Slot15().Text = String.Empty
        Slot16().Text = String.Empty
        Slot17().Text = String.Empty
        GetSupplierAccountTextBox().Text = String.Empty
        Slot19().Text = String.Empty
        Slot20().Text = String.Empty
        Slot11().Text = String.Empty
        Slot12().Text = String.Empty
        Slot14().Text = String.Empty
        Slot13().Text = String.Empty
        Slot08().Text = String.Empty
        GetNameTextBox().Text = String.Empty
        GetValueTextBox().Text = String.Empty
        ' The count box is cleared here, although the project number box loaded next to it in
        ' LoadRecord is not.
        GetCountTextBox().Text = String.Empty
    End Sub


End Class
