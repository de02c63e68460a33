Namespace Passwordstate

    Public Class AddressBook

        ' Stores one contact in the address book table; UserID is its owner, empty for a Global contact.
        Public Shared Sub AddAddressBookContact(FirstName As String, Surname As String, EmailAddress As String, Company As String, BusinessPhone As String, PersonalPhone As String, Street As String, City As String, State As String, Zipcode As String, Country As String, Notes As String, Passphrase As String, ContactType As String, UserID As String)
            ' Values sit in the same order as the column list, so index i binds placeholder @pi;
            ' Notes, at index 11, fills @p11. A new column needs its value, its name and its
            ' placeholder at the same position in all three lists.
            Dim Values As String() = {FirstName, Surname, EmailAddress, Company, BusinessPhone, PersonalPhone, Street, City, State, Zipcode, Country, Notes, Passphrase, ContactType, UserID}
            ' Each call opens and disposes its own connection, read from the AddressBook
            ' connection string.
            Using Connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("AddressBook").ConnectionString)
                Connection.Open()
                Using Command As New NpgsqlCommand("INSERT INTO AddressBook (FirstName, Surname, EmailAddress, Company, BusinessPhone, PersonalPhone, Street, City, State, Zipcode, Country, Notes, Passphrase, ContactType, UserID) " &
                                                   "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14)", Connection)
                    For i As Integer = 0 To Values.Length - 1
                        Command.Parameters.AddWithValue("p" & i, Values(i))
                    Next
                    ' Nothing checks for an existing row, so two calls with the same values store
                    ' two contacts.
                    Command.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
