Public Class MoneyObject
    Private m_myCurrentObject As cMoneyObject
    Private m_isNewItem As Boolean = True


    ' 
    ' Initialisaties
    '
    Private Sub MoneyObject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Lijst volledig opvullen
        '
        Me.MyIncomingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myIncomingItems)

        '
        ' Details
        '
        If Not (m_myCurrentObject Is Nothing) Then

            ' Laad het nieuwe object
            '
            Try
                loadMyCurrentObject()

            Catch exp As Exception

                MessageBox.Show("Fout tijdens inladen van huidig item")
                ' Wegspringen uit het formulier
                Me.Close()

            End Try


        Else

            ' Er is nog geen object geselecteerd
            ' Dus maken we een nieuwe
            '
            Dim newId As Long
            newId = createNewDBEntry()
            Me.ThisId.Text = newId.ToString
            m_myCurrentObject = New cMoneyObject(newId)

        End If

    End Sub

    ''' <summary>
    ''' Set this before the form loads to edit an existing item; left empty, Load inserts a new row
    ''' instead.
    ''' </summary>
    Public Property myCurrentObject() As cMoneyObject
        Get
            Return m_myCurrentObject
        End Get
        Set(ByVal value As cMoneyObject)
            m_myCurrentObject = value
        End Set
    End Property


    '
    ' OK Knop
    '
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        '
        ' De huidige record wijzigen in de lijst
        '    
        Try

            ' Only the date part is stored, so any time of day is dropped, while a new row is
            ' inserted with the current time.
            Me.MyIncomingItemsTableAdapter.UpdateByIdQuery( _
                Me.ThisDtp.Value.Date _
              , Me.ThisNud.Value _
              , Me.ThisRemark.Text _
              , Me.m_myCurrentObject.MoneyId _
              )

        Catch exp As Exception

            MessageBox.Show("Fout tijdens updaten van huidig item")
            ' Het formulier blijft open, zodat niets als opgeslagen geldt
            Exit Sub

        End Try

        ' Terugspringen
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '
    ' "Annuleer" knop
    '
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        ' In het geval van een nieuw item
        ' Hebben we net een nieuwe record aangemaakt met leegstaande waarden
        ' DUs moeten we die nu verwijderen in de databank
        '
        If m_isNewItem Then

            ' Nothing typed is stored before OK, so the new row is still empty, whatever was
            ' entered.
            Try

                Me.MyIncomingItemsTableAdapter.DeleteByIdQuery(Me.m_myCurrentObject.MoneyId)

            Catch exp As Exception

                MessageBox.Show("Fout tijdens het wissen van leeg item")

            End Try

        End If

        ' Terugspringen
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub


    Private Sub loadMyCurrentObject()

        ' Controlles en uitgangsposities
        '
        If (m_myCurrentObject Is Nothing) Then
            ' Returning here leaves m_isNewItem True.
            Exit Sub
        End If

        ' Interface
        '
        m_isNewItem = False
        Me.OK_Button.Text = "Wijzig"

        ' Alle details inlezen
        '
        Me.ThisId.Text = m_myCurrentObject.MoneyId
        Me.ThisDtp.Value = m_myCurrentObject.MoneyDate
        ' NumericUpDown throws when the amount lies outside its Minimum/Maximum; the Try in Load
        ' catches it and closes the form.
        Me.ThisNud.Value = CDec(m_myCurrentObject.MoneyAmount)
        Me.ThisRemark.Text = m_myCurrentObject.MoneyRemark

    End Sub

    Private Function createNewDBEntry() As Long

        ' Als katalys wordt een nieuwe niet gevulde lijn toegevoegd in de databank.
        '
        Dim retvalue As Long = 0

        Try

            retvalue = CType(Me.MyIncomingItemsTableAdapter.InsertQuery( _
                                Now _
                              , 0 _
                              , "" _
                              ), Long)

        Catch exp As Exception

            MessageBox.Show("Fout tijdens opslaan van nieuwe rij in databank")
            ' Wegspringen uit het formulier
            Me.Close()

        End Try


        ' Returns 0 when the insert fails; the form then closes.
        Return retvalue

    End Function


End Class
