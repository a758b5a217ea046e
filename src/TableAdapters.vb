Imports System.Data.OleDb

''' <summary>
''' The designer's TableAdapters all fill their typed table the same way: every row of the
''' database table of the typed table's name.
''' </summary>
Public Class TableAdapter
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' When True, Fill empties the table before loading, so the table ends with only the fetched
    ''' rows instead of those rows merged into the ones already there.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean

    ''' <summary>
    ''' The typed table's own TableName picks the database table, so one method serves every adapter
    ''' below; a table named Shoetable, for example, is read with SELECT * FROM [Shoetable].
    ''' </summary>
    Public Function Fill(dataTable As DataTable) As Integer
        If ClearBeforeFill Then dataTable.Clear()
        ' A new connection is made on each call and left closed; the adapter opens it for the fill
        ' and closes it again. Only the file name of Data Source is used, so the database read is
        ' Login shoe.accdb beside the program's assembly.
        Dim con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\Users\ixlavio\source\repos\shoe store\Login shoe.accdb")
        ' The brackets let a table name that holds a space or a reserved word through as one name.
        Dim da As New OleDbDataAdapter($"SELECT * FROM [{dataTable.TableName}]", con)
        ' Returns the number of rows the query fetched.
        Return da.Fill(dataTable)
    End Function
End Class

Namespace Login_shoeDataSetTableAdapters
    ''' <summary>
    ''' Each adapter class below adds nothing to TableAdapter. It fills whatever table it is handed,
    ''' so the table named in the class name doesn't limit it.
    ''' </summary>
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet1TableAdapters
    Public Class UsersTableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet2TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet3TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet4TableAdapters
    Public Class carttableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet5TableAdapters
    Public Class carttableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet6TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet7TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet8TableAdapters
    Public Class carttableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet9TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet10TableAdapters
    Public Class carttableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet11TableAdapters
    Public Class carttableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet12TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet13TableAdapters
    Public Class OrderTableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet15TableAdapters
    Public Class OrderTableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet16TableAdapters
    Public Class OrderTableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet17TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace

Namespace Login_shoeDataSet18TableAdapters
    Public Class ShoetableTableAdapter
        Inherits TableAdapter
    End Class
End Namespace
