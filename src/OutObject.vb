Public Class OutObject

    'This form has only one purpose
    'To set or update the properte of a money object
    'like the File Properties dialog desribed in the translation documentation

    Private m_myCurrentObject As cOutObject        'my money object
    ''' <summary>
    ''' Stays True until loadMyCurrentObject runs, so Cancel deletes only a row this dialog inserted
    ''' itself.
    ''' </summary>
    Private m_isNewItem As Boolean = True

    Private m_myCurrentListOfOwners As New System.Windows.Forms.AutoCompleteStringCollection

    Private p_ownersList As New List(Of String)

    Private Sub OutObject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MyOutgoingDistinctOwnersTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingDistinctOwners)
        Me.MyOutgoingItemsTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingItems)

        If m_myCurrentObject IsNot Nothing Then
            'set all fields to value of current money object
            'after deleting previous entries loaded into fields or from constructor
            Try
                loadMyCurrentObject()
            Catch ex As Exception
                MessageBox.Show("Fout tijdens inladen van huidig item")
                Me.Close()
            End Try
        Else
            'create an empty object in the database and return the new id
            'and assign it to my current object
            Dim lastId As Long
            lastId = createNewDBEntry()
            'display the new id
            ThisId.Text = lastId.ToString()
            'assign empty object with new id to my current object
            m_myCurrentObject = New cOutObject(lastId)
        End If
        'fill my current owners
        fillCurrentOwners()
        ' Suggestions are attached only when at least one payee name exists.
        If p_ownersList IsNot Nothing AndAlso p_ownersList.Count > 0 Then
            m_myCurrentListOfOwners.AddRange(p_ownersList.ToArray)
            ThisOwner.AutoCompleteCustomSource = m_myCurrentListOfOwners
            ThisOwner.AutoCompleteMode = AutoCompleteMode.Suggest

        End If

    End Sub

    ''' <summary>
    ''' Set this before the form loads to edit an existing payment; if it is still Nothing at Load,
    ''' a new row is inserted instead.
    ''' </summary>
    Public Property myCurrentObject As cOutObject
        Get
            Return m_myCurrentObject
        End Get
        Set(ByVal value As cOutObject)
            m_myCurrentObject = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'first before anything, cut owner to fit in database field
        Dim formattedOwner As String = ThisOwner.Text
        ' A 60 character payee is stored as its first 50 characters.
        If ThisOwner.Text.Length > 50 Then
            formattedOwner = ThisOwner.Text.Substring(0, 50)
        End If
        'try to update entry in database and if fail, notify and exit

        Try
            ' Only the date part is written, so the time from Now in the insert is dropped here.
            MyOutgoingItemsTableAdapter.UpdateByIdQuery(ThisDtp.Value.Date, ThisNud.Value, formattedOwner, ThisRemark.Text, m_myCurrentObject.OutId)
        Catch ex As Exception
            MessageBox.Show("Fout tijdens update van huidig item")
            Exit Sub
        End Try

        'everything is ok, so close form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        'delete entry if new item was aborted
        If m_isNewItem = True Then

            Try
                Me.MyOutgoingItemsTableAdapter.DeleteByIdQuery(m_myCurrentObject.OutId)

            Catch ex As Exception
                MessageBox.Show("Fout tijdens het wissen van leeg item")

            End Try
        End If

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub loadMyCurrentObject()
        'Laden van huidig geld object in dialoog
        'In theorie zouden in het huidige forum al alle velden gelijk moeten staan aan waarden
        'van huidig object omdat deze waarden omgezet werden bij het laden
        'maar we doen het toch voor de zekerheid

        'if my current object has been assigned as new empty object
        'and no database data was written in the fields
        'do nothing
        If m_myCurrentObject Is Nothing Then Exit Sub

        'since current item is existing, not new user operation cancel will
        'not delete existing item
        m_isNewItem = False
        'The button text now is change and not OK
        OK_Button.Text = "Wijzig"

        ThisId.Text = m_myCurrentObject.OutId
        ThisDtp.Value = m_myCurrentObject.OutDate
        ' NumericUpDown throws when the amount lies outside its Minimum and Maximum; the Try in
        ' Load catches that and closes the dialog.
        ThisNud.Value = m_myCurrentObject.OutAmount
        ThisOwner.Text = m_myCurrentObject.OutOwner
        ThisRemark.Text = m_myCurrentObject.OutRemark

    End Sub

    ''' <summary>
    ''' Inserts an empty payment and returns its new id. If the insert throws, 0 is returned and the
    ''' dialog closes.
    ''' </summary>
    Private Function createNewDBEntry() As Long
        Dim rowId As Long = 0
        'create new entry and retrieve generated id
        Try
            rowId = Me.MyOutgoingItemsTableAdapter.InsertQuery(Now, 0, "", "")
        Catch ex As Exception
            MessageBox.Show("Fout tijdens toevoegen van nieuwe rij in database")
            Me.Close()
        End Try
        Return rowId

    End Function

    ''' <summary>
    ''' Adds every distinct payee name from the database to p_ownersList, read with a fresh GetData
    ''' query.
    ''' </summary>
    Private Sub fillCurrentOwners()
        Dim row As DataRow
        'fill my current owners from database
        'First, update ony present table
        Me.MyOutgoingDistinctOwnersTableAdapter.Fill(Me.SimplyHomeDBDataSet.myOutgoingDistinctOwners)
        'refill data
        For Each row In Me.MyOutgoingDistinctOwnersTableAdapter.GetData()
            'owner is sure as database constraint, no empty owner
            p_ownersList.Add(CType(row.Item(0), String))
        Next row

    End Sub

End Class
