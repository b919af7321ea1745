''' <summary>
''' Carries three nullable values read from result columns whose names contain spaces: a timestamp,
''' an integer and a GUID. LINQ to SQL matches each column by the Name in its ColumnAttribute and
''' writes the private field given as Storage directly. The setters therefore run only when other
''' code assigns a property, not while rows are read. Nothing in a field stands for a SQL NULL.
''' </summary>
Public Class JALTAREX_ABL_LINKREMAPResult

    Private _ABLLINKREMAPCreateDate As System.Nullable(Of Date)

    Private _ABLLINKREMAPLINKID As System.Nullable(Of Integer)

    Private _ABLLINKREMAPPRIOR_ACT_RECORDID As System.Nullable(Of System.Guid)

    ''' <summary>
    ''' LINQ to SQL creates each row object through this parameterless constructor before it writes
    ''' the column values into the fields.
    ''' </summary>
    Public Sub New()
        MyBase.New

    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINKREMAP Create Date", Storage:="_ABLLINKREMAPCreateDate", DbType:="DateTime")>
    Public Property ABLLINKREMAPCreateDate() As System.Nullable(Of Date)
        Get
            Return Me._ABLLINKREMAPCreateDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable equality treats two Nothing values as equal and compares DateTime by ticks
            ' only, ignoring Kind. Assigning the same instant with a different Kind is therefore
            ' skipped, and the old Kind stays.
            If (Me._ABLLINKREMAPCreateDate.Equals(value) = false) Then
                Me._ABLLINKREMAPCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINKREMAP LINKID", Storage:="_ABLLINKREMAPLINKID", DbType:="Int")>
    Public Property ABLLINKREMAPLINKID() As System.Nullable(Of Integer)
        Get
            Return Me._ABLLINKREMAPLINKID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ABLLINKREMAPLINKID.Equals(value) = false) Then
                Me._ABLLINKREMAPLINKID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ABL LINKREMAP PRIOR_ACT_RECORDID", Storage:="_ABLLINKREMAPPRIOR_ACT_RECORDID", DbType:="UniqueIdentifier")>
    Public Property ABLLINKREMAPPRIOR_ACT_RECORDID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ABLLINKREMAPPRIOR_ACT_RECORDID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If (Me._ABLLINKREMAPPRIOR_ACT_RECORDID.Equals(value) = false) Then
                Me._ABLLINKREMAPPRIOR_ACT_RECORDID = value
            End If
        End Set
    End Property
End Class
