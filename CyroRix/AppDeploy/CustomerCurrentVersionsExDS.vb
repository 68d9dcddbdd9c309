Option Strict Off
Option Explicit On

Namespace AppDeploy

    ''' <summary>
    ''' The module versions of a customer: the list that CustomerCurrentVersionsEx returns and
    ''' that AppversionsNova.xml holds.
    ''' </summary>
    Public Class CustomerCurrentVersionsExDS
        Inherits DataSet

        ''' <summary>
        ''' This is the only table the data set holds. The constructor creates it and adds it to
        ''' Tables, and CustomerCurrentVersions returns this same instance on every call, so rows
        ''' added through the property belong to the set.
        ''' </summary>
        Private tableCustomerCurrentVersions As CustomerCurrentVersionsDataTable

        Public Sub New()
            MyBase.New()
            ' DataSetName is the root element name that WriteXml uses for this set.
            Me.DataSetName = "CustomerCurrentVersionsExDS"
            Me.tableCustomerCurrentVersions = New CustomerCurrentVersionsDataTable()
            ' Without this Add the table would stand alone, and XML reads and writes of the set
            ' would not touch it.
            MyBase.Tables.Add(Me.tableCustomerCurrentVersions)
        End Sub

        Public ReadOnly Property CustomerCurrentVersions() As CustomerCurrentVersionsDataTable
            Get
                Return Me.tableCustomerCurrentVersions
            End Get
        End Property

        Public Class CustomerCurrentVersionsDataTable
            Inherits DataTable
            Implements IEnumerable

            Public Sub New()
                ' The table name is the element name each row takes in the set's XML.
                MyBase.New("CustomerCurrentVersions")
                ' Columns are added by name, and the row properties also read by name, so the
                ' order here only sets ordinal positions. Every column allows DBNull by default.
                For Each name As String In New String() {"Name", "DisplayName", "Assembly", "PrivatePath"}
                    Me.Columns.Add(name, GetType(String))
                Next
                For Each name As String In New String() {"Major", "Minor", "Build", "Revision"}
                    Me.Columns.Add(name, GetType(Integer))
                Next
            End Sub

            ''' <summary>
            ''' This enumerates Rows, so For Each over the table yields DataRow objects. Because
            ''' NewRowFromBuilder builds every row, each one can be cast to
            ''' CustomerCurrentVersionsRow.
            ''' </summary>
            Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator()
            End Function

            ''' <summary>
            ''' DataTable calls this for NewRow and when it loads rows, so every row of this table
            ''' is a CustomerCurrentVersionsRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New CustomerCurrentVersionsRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Type
                Return GetType(CustomerCurrentVersionsRow)
            End Function
        End Class

        Public Class CustomerCurrentVersionsRow
            Inherits DataRow

            ''' <summary>
            ''' Friend keeps construction inside this assembly, so rows are expected to come from
            ''' the table through NewRow.
            ''' </summary>
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Name() As String
                Get
                    ' CType of DBNull to String throws InvalidCastException, so reading Name on a
                    ' row whose Name was never set fails here.
                    Return CType(Me("Name"), String)
                End Get
                Set(ByVal value As String)
                    Me("Name") = value
                End Set
            End Property

            Public Property DisplayName() As String
                Get
                    Return CType(Me("DisplayName"), String)
                End Get
                Set(ByVal value As String)
                    Me("DisplayName") = value
                End Set
            End Property

            ''' <summary>
            ''' DisplayName is the only column with a null test. Call it before reading DisplayName,
            ''' whose getter throws on DBNull like the others.
            ''' </summary>
            Public Function IsDisplayNameNull() As Boolean
                Return Me.IsNull("DisplayName")
            End Function

            ''' <summary>
            ''' This reads and writes the column named Assembly; only the property name carries the
            ''' underscore.
            ''' </summary>
            Public Property _Assembly() As String
                Get
                    Return CType(Me("Assembly"), String)
                End Get
                Set(ByVal value As String)
                    Me("Assembly") = value
                End Set
            End Property

            Public Property PrivatePath() As String
                Get
                    Return CType(Me("PrivatePath"), String)
                End Get
                Set(ByVal value As String)
                    Me("PrivatePath") = value
                End Set
            End Property

            ''' <summary>
            ''' Major, Minor, Build and Revision form a four-part version: for example, 2, 1, 0 and
            ''' 15 give 2.1.0.15. CType of DBNull to Integer throws, so a part that was never set
            ''' fails on read instead of reading as 0.
            ''' </summary>
            Public Property Major() As Integer
                Get
                    Return CType(Me("Major"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("Major") = value
                End Set
            End Property

            Public Property Minor() As Integer
                Get
                    Return CType(Me("Minor"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("Minor") = value
                End Set
            End Property

            Public Property Build() As Integer
                Get
                    Return CType(Me("Build"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("Build") = value
                End Set
            End Property

            Public Property Revision() As Integer
                Get
                    Return CType(Me("Revision"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("Revision") = value
                End Set
            End Property
        End Class

    End Class

End Namespace
