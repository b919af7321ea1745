' Holds typed rows for several query results, one class per result shape, each mapping database
' columns to nullable .NET properties with the System.Data.Linq.Mapping ColumnAttribute. In each
' attribute, Name gives the result column to read. Storage names the private field that LINQ to
' SQL writes directly when it builds a row, so the setters are bypassed during loading. DbType
' records the SQL type and size. The classes share no state, call no other code and do not
' override Equals, so each instance is a separate value holder compared by reference. Value types
' are wrapped in Nullable so a NULL column arrives as Nothing rather than as zero, False or
' Guid.Empty.
Imports System.Data.Linq.Mapping

''' <summary>
''' One process row: an active flag, two timestamps, a Guid key and two text columns, all of which
''' may be Nothing.
''' </summary>
Public Class JALTAREX_PROCESSResult
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which has three states: True, False and Nothing for NULL,
    ''' so code testing the flag must handle Nothing separately from False.
    ''' </summary>
    Private _OPPORTUNITYPROCESSActiveProcess As Nullable(Of Boolean)
    Private _OPPORTUNITYPROCESSCreatedOn As Nullable(Of Date)
    Private _OPPORTUNITYPROCESSEditedOn As Nullable(Of Date)
    ''' <summary>
    ''' Key column of the row; Nothing here means the column was NULL, which is not the same as
    ''' Guid.Empty.
    ''' </summary>
    Private _PROCESSPROCESSID As Nullable(Of Guid)
    Private _OPPORTUNITYPROCESSProcess As String
    Private _OPPORTUNITYPROCESSProcessDescription As String

    ''' <summary>
    ''' Name is matched against the result's column name as written, spaces included, while the
    ''' property name plays no part in mapping; renaming the property is harmless, but editing Name
    ''' detaches the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PROCESS Active Process", Storage:="_OPPORTUNITYPROCESSActiveProcess", DbType:="Bit")> _
    Public Property OPPORTUNITYPROCESSActiveProcess() As Nullable(Of Boolean)
        Get
            ' Returns the field as stored; LINQ to SQL filled it through Storage, so no setter
            ' logic ran on loaded values.
            Return Me._OPPORTUNITYPROCESSActiveProcess
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Nullable.Equals counts two Nothing values as equal and Nothing against a value as
            ' different, so assigning Nothing over Nothing is skipped while True to Nothing
            ' replaces the field. No event is raised in either case, so the comparison only saves
            ' a redundant write.
            If Not Me._OPPORTUNITYPROCESSActiveProcess.Equals(value) Then
                Me._OPPORTUNITYPROCESSActiveProcess = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' DateTime column read into Nullable(Of Date); the property accepts any .NET Date without
    ''' checking its range.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PROCESS Created On", Storage:="_OPPORTUNITYPROCESSCreatedOn", DbType:="DateTime")> _
    Public Property OPPORTUNITYPROCESSCreatedOn() As Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYPROCESSCreatedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Date equality compares ticks and ignores Kind, so assigning 10:00 Utc over an equal
            ' 10:00 Local is skipped and the field keeps its old Kind; two times a millisecond
            ' apart differ and replace it.
            If Not Me._OPPORTUNITYPROCESSCreatedOn.Equals(value) Then
                Me._OPPORTUNITYPROCESSCreatedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PROCESS Edited On", Storage:="_OPPORTUNITYPROCESSEditedOn", DbType:="DateTime")> _
    Public Property OPPORTUNITYPROCESSEditedOn() As Nullable(Of Date)
        Get
            Return Me._OPPORTUNITYPROCESSEditedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Same tick comparison as the created-on setter: a new value whose Kind differs but
            ' whose ticks match leaves the stored Date untouched.
            If Not Me._OPPORTUNITYPROCESSEditedOn.Equals(value) Then
                Me._OPPORTUNITYPROCESSEditedOn = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Note the column name starts with PROCESS rather than OPPORTUNITY PROCESS; Name must stay as
    ''' the result spells it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PROCESS PROCESSID", Storage:="_PROCESSPROCESSID", DbType:="UniqueIdentifier")> _
    Public Property PROCESSPROCESSID() As Nullable(Of Guid)
        Get
            Return Me._PROCESSPROCESSID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Guid equality is by value, so a new Guid instance holding the same id counts as
            ' unchanged.
            If Not Me._PROCESSPROCESSID.Equals(value) Then
                Me._PROCESSPROCESSID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(64) is the declared column size; the setter does not check length, so a longer
    ''' string is stored in the field unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PROCESS Process", Storage:="_OPPORTUNITYPROCESSProcess", DbType:="NVarChar(64)")> _
    Public Property OPPORTUNITYPROCESSProcess() As String
        Get
            Return Me._OPPORTUNITYPROCESSProcess
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals is ordinal and case-sensitive and accepts Nothing on either
            ' side: "Sales" over "sales" replaces the field, Nothing over Nothing is skipped, and
            ' an empty string and Nothing count as different.
            If Not String.Equals(Me._OPPORTUNITYPROCESSProcess, value) Then
                Me._OPPORTUNITYPROCESSProcess = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Description is declared four times as wide as the Process column, 256 against 64 characters;
    ''' neither setter enforces either size.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="OPPORTUNITY PROCESS Process Description", Storage:="_OPPORTUNITYPROCESSProcessDescription", DbType:="NVarChar(256)")> _
    Public Property OPPORTUNITYPROCESSProcessDescription() As String
        Get
            Return Me._OPPORTUNITYPROCESSProcessDescription
        End Get
        Set(ByVal value As String)
            ' Same ordinal string comparison as the Process setter, so only an exact character
            ' match skips the write.
            If Not String.Equals(Me._OPPORTUNITYPROCESSProcessDescription, value) Then
                Me._OPPORTUNITYPROCESSProcessDescription = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' One product row. Price and cost are Decimal(19,4), while the line values in
''' JALTAREX_PRODUCTSERVICEResult use other scales.
''' </summary>
Public Class JALTAREX_PRODUCTResult
    ''' <summary>
    ''' These fields are the Storage targets named in the attributes below; each Storage string must
    ''' name its field exactly, so renaming a field means editing the matching attribute as well.
    ''' </summary>
    Private _PRODUCTCreatedOn As Nullable(Of Date)
    Private _PRODUCTEditedOn As Nullable(Of Date)
    Private _PRODUCTProduct As String
    Private _PRODUCTProductCode As String
    ''' <summary>
    ''' Cost and price are nullable, and VB arithmetic on Nullable(Of Decimal) is lifted: price 10
    ''' minus a cost of Nothing gives Nothing, not 10, so a margin computed from a row with a NULL
    ''' cost is Nothing.
    ''' </summary>
    Private _PRODUCTProductCost As Nullable(Of Decimal)
    Private _PRODUCTProductDescription As String
    Private _PRODUCTProductPrice As Nullable(Of Decimal)
    Private _PRODUCTProductType As String
    ''' <summary>
    ''' Product key; any matching against the product Guid carried by JALTAREX_PRODUCTSERVICEResult
    ''' has to be done outside these classes, since neither refers to the other.
    ''' </summary>
    Private _PRODUCTPRODUCTID As Nullable(Of Guid)
    Private _PRODUCTUnitOfIssue As String

    ''' <summary>
    ''' Audit timestamp read as Nullable(Of Date); Nothing when the row has no value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Created On", Storage:="_PRODUCTCreatedOn", DbType:="DateTime")> _
    Public Property PRODUCTCreatedOn() As Nullable(Of Date)
        Get
            Return Me._PRODUCTCreatedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Tick comparison, as in the process class: a value differing only in Kind is not
            ' written.
            If Not Me._PRODUCTCreatedOn.Equals(value) Then
                Me._PRODUCTCreatedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Edited On", Storage:="_PRODUCTEditedOn", DbType:="DateTime")> _
    Public Property PRODUCTEditedOn() As Nullable(Of Date)
        Get
            Return Me._PRODUCTEditedOn
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._PRODUCTEditedOn.Equals(value) Then
                Me._PRODUCTEditedOn = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product", Storage:="_PRODUCTProduct", DbType:="NVarChar(256)")> _
    Public Property PRODUCTProduct() As String
        Get
            Return Me._PRODUCTProduct
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTProduct, value) Then
                Me._PRODUCTProduct = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Product code column is 64 characters wide, a quarter of the Product name column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Code", Storage:="_PRODUCTProductCode", DbType:="NVarChar(64)")> _
    Public Property PRODUCTProductCode() As String
        Get
            Return Me._PRODUCTProductCode
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTProductCode, value) Then
                Me._PRODUCTProductCode = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(19,4) allows up to 15 digits before the point and 4 after, for example
    ''' 123456789012345.6789. The .NET Decimal field holds more places, and the setter does not
    ''' round, so 1.23456 stays 1.23456 in memory.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Cost", Storage:="_PRODUCTProductCost", DbType:="Decimal(19,4)")> _
    Public Property PRODUCTProductCost() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTProductCost
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros, so assigning 2.5000 over 2.5 is skipped and
            ' the field keeps the scale it already had, which shows when the value is formatted.
            If Not Me._PRODUCTProductCost.Equals(value) Then
                Me._PRODUCTProductCost = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Description", Storage:="_PRODUCTProductDescription", DbType:="NVarChar(256)")> _
    Public Property PRODUCTProductDescription() As String
        Get
            Return Me._PRODUCTProductDescription
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTProductDescription, value) Then
                Me._PRODUCTProductDescription = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same Decimal(19,4) scale as cost, so the two can be compared or subtracted without scale
    ''' changes once both have a value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Price", Storage:="_PRODUCTProductPrice", DbType:="Decimal(19,4)")> _
    Public Property PRODUCTProductPrice() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTProductPrice
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' A price of Nothing replacing 9.99 counts as a change and is written; 9.99 over 9.990
            ' does not.
            If Not Me._PRODUCTProductPrice.Equals(value) Then
                Me._PRODUCTProductPrice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Product type is free text of up to 128 characters as declared; nothing here restricts it to
    ''' a set of values.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Product Type", Storage:="_PRODUCTProductType", DbType:="NVarChar(128)")> _
    Public Property PRODUCTProductType() As String
        Get
            Return Me._PRODUCTProductType
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTProductType, value) Then
                Me._PRODUCTProductType = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Product key column; Nothing when the row carries NULL.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT PRODUCTID", Storage:="_PRODUCTPRODUCTID", DbType:="UniqueIdentifier")> _
    Public Property PRODUCTPRODUCTID() As Nullable(Of Guid)
        Get
            Return Me._PRODUCTPRODUCTID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Guid compared by value, so re-assigning the same id is skipped.
            If Not Me._PRODUCTPRODUCTID.Equals(value) Then
                Me._PRODUCTPRODUCTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unit of Issue is the narrowest text column in this class at 32 characters.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT Unit of Issue", Storage:="_PRODUCTUnitOfIssue", DbType:="NVarChar(32)")> _
    Public Property PRODUCTUnitOfIssue() As String
        Get
            Return Me._PRODUCTUnitOfIssue
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive comparison: "EA" over "ea" replaces the field.
            If Not String.Equals(Me._PRODUCTUnitOfIssue, value) Then
                Me._PRODUCTUnitOfIssue = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' One line-item row with quantity, prices, discount and subtotal, audit text and two Guid ids. The
''' class only holds values as read and computes none of them; Subtotal and AdjustedPrice come from
''' the result, not from Quantity times Price here.
''' </summary>
Public Class JALTAREX_PRODUCTSERVICEResult
    Private _PRODUCTSERVICEAdjustedPrice As Nullable(Of Decimal)
    Private _PRODUCTSERVICECost As Nullable(Of Decimal)
    Private _PRODUCTSERVICECreateDate As Nullable(Of Date)
    ''' <summary>
    ''' Discount is kept separate from DiscountType; no code in this class relates the two.
    ''' </summary>
    Private _PRODUCTSERVICEDiscount As Nullable(Of Decimal)
    Private _PRODUCTSERVICEDiscountType As String
    Private _PRODUCTSERVICEEditDate As Nullable(Of Date)
    ''' <summary>
    ''' The field and property end in an underscore because the column name "PRODUCT SERVICE Item #"
    ''' contains "#", which a VB identifier cannot.
    ''' </summary>
    Private _PRODUCTSERVICEItem_ As String
    Private _PRODUCTSERVICELastEditedBy As String
    Private _PRODUCTSERVICEName As String
    Private _PRODUCTSERVICEPrice As Nullable(Of Decimal)
    ''' <summary>
    ''' Two Guids per line: the line's own id and a product id. Neither is checked against
    ''' JALTAREX_PRODUCTResult here.
    ''' </summary>
    Private _PRODUCTSERVICEPRODUCTID As Nullable(Of Guid)
    Private _PRODUCTSERVICEPRODUCTSERVICEID As Nullable(Of Guid)
    Private _PRODUCTSERVICEQuantity As Nullable(Of Decimal)
    Private _PRODUCTSERVICERecordCreator As String
    Private _PRODUCTSERVICESubtotal As Nullable(Of Decimal)
    Private _PRODUCTSERVICEType As String

    ''' <summary>
    ''' Decimal(23,8) allows 15 digits before the point and 8 after, so 12.34567891 fits here but
    ''' has more places than the product's Decimal(19,4) price column allows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Adjusted Price", Storage:="_PRODUCTSERVICEAdjustedPrice", DbType:="Decimal(23,8)")> _
    Public Property PRODUCTSERVICEAdjustedPrice() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICEAdjustedPrice
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Trailing zeros are ignored by Decimal equality, so 12.5 over 12.50000000 leaves the
            ' stored value and its scale as they were.
            If Not Me._PRODUCTSERVICEAdjustedPrice.Equals(value) Then
                Me._PRODUCTSERVICEAdjustedPrice = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Cost", Storage:="_PRODUCTSERVICECost", DbType:="Decimal(23,8)")> _
    Public Property PRODUCTSERVICECost() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICECost
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._PRODUCTSERVICECost.Equals(value) Then
                Me._PRODUCTSERVICECost = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Create Date", Storage:="_PRODUCTSERVICECreateDate", DbType:="DateTime")> _
    Public Property PRODUCTSERVICECreateDate() As Nullable(Of Date)
        Get
            Return Me._PRODUCTSERVICECreateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._PRODUCTSERVICECreateDate.Equals(value) Then
                Me._PRODUCTSERVICECreateDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(19,10) leaves only 9 digits before the point and 10 after, so 1234567890 does not
    ''' fit the column, while 0.1234567891 does.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Discount", Storage:="_PRODUCTSERVICEDiscount", DbType:="Decimal(19,10)")> _
    Public Property PRODUCTSERVICEDiscount() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICEDiscount
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._PRODUCTSERVICEDiscount.Equals(value) Then
                Me._PRODUCTSERVICEDiscount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' NVarChar(10) is the shortest text column in this file; the setter still stores longer
    ''' strings without complaint.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Discount Type", Storage:="_PRODUCTSERVICEDiscountType", DbType:="NVarChar(10)")> _
    Public Property PRODUCTSERVICEDiscountType() As String
        Get
            Return Me._PRODUCTSERVICEDiscountType
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICEDiscountType, value) Then
                Me._PRODUCTSERVICEDiscountType = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Edit Date", Storage:="_PRODUCTSERVICEEditDate", DbType:="DateTime")> _
    Public Property PRODUCTSERVICEEditDate() As Nullable(Of Date)
        Get
            Return Me._PRODUCTSERVICEEditDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._PRODUCTSERVICEEditDate.Equals(value) Then
                Me._PRODUCTSERVICEEditDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The "#" in Name must stay, since it is part of the column name being matched; only the
    ''' property name carries the underscore.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Item #", Storage:="_PRODUCTSERVICEItem_", DbType:="NVarChar(64)")> _
    Public Property PRODUCTSERVICEItem_() As String
        Get
            Return Me._PRODUCTSERVICEItem_
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICEItem_, value) Then
                Me._PRODUCTSERVICEItem_ = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last Edited By and Record Creator are plain text columns, not Guids like the user ids of the
    ''' role class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Last Edited By", Storage:="_PRODUCTSERVICELastEditedBy", DbType:="NVarChar(128)")> _
    Public Property PRODUCTSERVICELastEditedBy() As String
        Get
            Return Me._PRODUCTSERVICELastEditedBy
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICELastEditedBy, value) Then
                Me._PRODUCTSERVICELastEditedBy = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Name", Storage:="_PRODUCTSERVICEName", DbType:="NVarChar(256)")> _
    Public Property PRODUCTSERVICEName() As String
        Get
            Return Me._PRODUCTSERVICEName
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICEName, value) Then
                Me._PRODUCTSERVICEName = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Price shares the Decimal(23,8) scale with Cost, AdjustedPrice and Subtotal, so these four
    ''' compare directly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Price", Storage:="_PRODUCTSERVICEPrice", DbType:="Decimal(23,8)")> _
    Public Property PRODUCTSERVICEPrice() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICEPrice
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._PRODUCTSERVICEPrice.Equals(value) Then
                Me._PRODUCTSERVICEPrice = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' This Name is spelled "PRODUCTSERVICE PRODUCTID", without the space after PRODUCT used by the
    ''' other columns here; it has to match the result as written, so do not change it to look like
    ''' the others.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCTSERVICE PRODUCTID", Storage:="_PRODUCTSERVICEPRODUCTID", DbType:="UniqueIdentifier")> _
    Public Property PRODUCTSERVICEPRODUCTID() As Nullable(Of Guid)
        Get
            Return Me._PRODUCTSERVICEPRODUCTID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._PRODUCTSERVICEPRODUCTID.Equals(value) Then
                Me._PRODUCTSERVICEPRODUCTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same spacing as the column above: "PRODUCTSERVICE PRODUCTSERVICEID" must be kept as written
    ''' for the mapping to find it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCTSERVICE PRODUCTSERVICEID", Storage:="_PRODUCTSERVICEPRODUCTSERVICEID", DbType:="UniqueIdentifier")> _
    Public Property PRODUCTSERVICEPRODUCTSERVICEID() As Nullable(Of Guid)
        Get
            Return Me._PRODUCTSERVICEPRODUCTSERVICEID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._PRODUCTSERVICEPRODUCTSERVICEID.Equals(value) Then
                Me._PRODUCTSERVICEPRODUCTSERVICEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Decimal(16,2) gives 14 digits before the point and 2 after, for example 1234.75; Quantity is
    ''' the only two-place decimal in this file.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Quantity", Storage:="_PRODUCTSERVICEQuantity", DbType:="Decimal(16,2)")> _
    Public Property PRODUCTSERVICEQuantity() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICEQuantity
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Quantity 3 over 3.00 is skipped as equal; Nothing over 3 is a change and is written.
            If Not Me._PRODUCTSERVICEQuantity.Equals(value) Then
                Me._PRODUCTSERVICEQuantity = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Record Creator", Storage:="_PRODUCTSERVICERecordCreator", DbType:="NVarChar(128)")> _
    Public Property PRODUCTSERVICERecordCreator() As String
        Get
            Return Me._PRODUCTSERVICERecordCreator
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICERecordCreator, value) Then
                Me._PRODUCTSERVICERecordCreator = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Subtotal is stored as read; this class never checks it against Quantity, Price or Discount.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Subtotal", Storage:="_PRODUCTSERVICESubtotal", DbType:="Decimal(23,8)")> _
    Public Property PRODUCTSERVICESubtotal() As Nullable(Of Decimal)
        Get
            Return Me._PRODUCTSERVICESubtotal
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            If Not Me._PRODUCTSERVICESubtotal.Equals(value) Then
                Me._PRODUCTSERVICESubtotal = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Line type is text up to 128 characters; any meaning of its values lies outside this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PRODUCT SERVICE Type", Storage:="_PRODUCTSERVICEType", DbType:="NVarChar(128)")> _
    Public Property PRODUCTSERVICEType() As String
        Get
            Return Me._PRODUCTSERVICEType
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._PRODUCTSERVICEType, value) Then
                Me._PRODUCTSERVICEType = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Single-column result; each instance carries one view name, or Nothing when the column is NULL.
''' </summary>
Public Class JALTAREX_PROVIDERVIEWResult
    Private _PROVIDERVIEWPROVIDER_VIEWNAME As String

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="PROVIDERVIEW PROVIDER_VIEWNAME", Storage:="_PROVIDERVIEWPROVIDER_VIEWNAME", DbType:="NVarChar(64)")> _
    Public Property PROVIDERVIEWPROVIDER_VIEWNAME() As String
        Get
            Return Me._PROVIDERVIEWPROVIDER_VIEWNAME
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive comparison, as in the other string setters.
            If Not String.Equals(Me._PROVIDERVIEWPROVIDER_VIEWNAME, value) Then
                Me._PROVIDERVIEWPROVIDER_VIEWNAME = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Resource row: description, Guid key and a one-byte type number.
''' </summary>
Public Class JALTAREX_RESOURCEResult
    Private _RESOURCEDescription As String
    Private _RESOURCERESOURCEID As Nullable(Of Guid)
    ''' <summary>
    ''' TinyInt maps to Byte, range 0 to 255, so every column value fits; Nothing stands for NULL.
    ''' The class gives the number no meaning.
    ''' </summary>
    Private _RESOURCETypenum As Nullable(Of Byte)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE Description", Storage:="_RESOURCEDescription", DbType:="NVarChar(128)")> _
    Public Property RESOURCEDescription() As String
        Get
            Return Me._RESOURCEDescription
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._RESOURCEDescription, value) Then
                Me._RESOURCEDescription = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE RESOURCEID", Storage:="_RESOURCERESOURCEID", DbType:="UniqueIdentifier")> _
    Public Property RESOURCERESOURCEID() As Nullable(Of Guid)
        Get
            Return Me._RESOURCERESOURCEID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._RESOURCERESOURCEID.Equals(value) Then
                Me._RESOURCERESOURCEID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name keeps the column's own casing, "Typenum", which is matched as written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="RESOURCE Typenum", Storage:="_RESOURCETypenum", DbType:="TinyInt")> _
    Public Property RESOURCETypenum() As Nullable(Of Byte)
        Get
            Return Me._RESOURCETypenum
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' Byte equality is by value: 3 over 3 is skipped, Nothing over 3 is written.
            If Not Me._RESOURCETypenum.Equals(value) Then
                Me._RESOURCETypenum = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Role row with two audit pairs, created date and user and edited date and user, plus name,
''' display name, description and key.
''' </summary>
Public Class JALTAREX_ROLEResult
    Private _ROLECREATEDATE As Nullable(Of Date)
    ''' <summary>
    ''' Creator and editor are held as Guids only; no user row is loaded or linked by this class.
    ''' </summary>
    Private _ROLECREATEUSERID As Nullable(Of Guid)
    Private _ROLEDESCRIPTION As String
    Private _ROLEDISPLAYNAME As String
    Private _ROLEEDITDATE As Nullable(Of Date)
    Private _ROLEEDITUSERID As Nullable(Of Guid)
    Private _ROLENAME As String
    Private _ROLEROLEID As Nullable(Of Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE CREATEDATE", Storage:="_ROLECREATEDATE", DbType:="DateTime")> _
    Public Property ROLECREATEDATE() As Nullable(Of Date)
        Get
            Return Me._ROLECREATEDATE
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._ROLECREATEDATE.Equals(value) Then
                Me._ROLECREATEDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE CREATEUSERID", Storage:="_ROLECREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property ROLECREATEUSERID() As Nullable(Of Guid)
        Get
            Return Me._ROLECREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._ROLECREATEUSERID.Equals(value) Then
                Me._ROLECREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE DESCRIPTION", Storage:="_ROLEDESCRIPTION", DbType:="NVarChar(128)")> _
    Public Property ROLEDESCRIPTION() As String
        Get
            Return Me._ROLEDESCRIPTION
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ROLEDESCRIPTION, value) Then
                Me._ROLEDESCRIPTION = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Display name is declared at 96 characters, between Name at 64 and Description at 128; no
    ''' setter checks these sizes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE DISPLAYNAME", Storage:="_ROLEDISPLAYNAME", DbType:="NVarChar(96)")> _
    Public Property ROLEDISPLAYNAME() As String
        Get
            Return Me._ROLEDISPLAYNAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ROLEDISPLAYNAME, value) Then
                Me._ROLEDISPLAYNAME = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE EDITDATE", Storage:="_ROLEEDITDATE", DbType:="DateTime")> _
    Public Property ROLEEDITDATE() As Nullable(Of Date)
        Get
            Return Me._ROLEEDITDATE
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._ROLEEDITDATE.Equals(value) Then
                Me._ROLEEDITDATE = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE EDITUSERID", Storage:="_ROLEEDITUSERID", DbType:="UniqueIdentifier")> _
    Public Property ROLEEDITUSERID() As Nullable(Of Guid)
        Get
            Return Me._ROLEEDITUSERID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._ROLEEDITUSERID.Equals(value) Then
                Me._ROLEEDITUSERID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Role name text; compared ordinally, so "Admin" and "admin" are different values here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE NAME", Storage:="_ROLENAME", DbType:="NVarChar(64)")> _
    Public Property ROLENAME() As String
        Get
            Return Me._ROLENAME
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._ROLENAME, value) Then
                Me._ROLENAME = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Role key; JALTAREX_ROLE_PERMISSIONResult carries a role Guid too, and any matching between
    ''' them happens outside these classes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE ROLEID", Storage:="_ROLEROLEID", DbType:="UniqueIdentifier")> _
    Public Property ROLEROLEID() As Nullable(Of Guid)
        Get
            Return Me._ROLEROLEID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._ROLEROLEID.Equals(value) Then
                Me._ROLEROLEID = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Pairs a permission Guid with a role Guid and has no key of its own. Since Equals is not
''' overridden, two instances holding the same pair still compare unequal.
''' </summary>
Public Class JALTAREX_ROLE_PERMISSIONResult
    Private _ROLEPERMISSIONPERMISSIONID As Nullable(Of Guid)
    Private _ROLEPERMISSIONROLEID As Nullable(Of Guid)

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE PERMISSION PERMISSIONID", Storage:="_ROLEPERMISSIONPERMISSIONID", DbType:="UniqueIdentifier")> _
    Public Property ROLEPERMISSIONPERMISSIONID() As Nullable(Of Guid)
        Get
            Return Me._ROLEPERMISSIONPERMISSIONID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            ' Guid by value: re-assigning the same permission id is skipped.
            If Not Me._ROLEPERMISSIONPERMISSIONID.Equals(value) Then
                Me._ROLEPERMISSIONPERMISSIONID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="ROLE PERMISSION ROLEID", Storage:="_ROLEPERMISSIONROLEID", DbType:="UniqueIdentifier")> _
    Public Property ROLEPERMISSIONROLEID() As Nullable(Of Guid)
        Get
            Return Me._ROLEPERMISSIONROLEID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._ROLEPERMISSIONROLEID.Equals(value) Then
                Me._ROLEPERMISSIONROLEID = value
            End If
        End Set
    End Property
End Class


''' <summary>
''' Row with a create date, creating user id, contact id and its own id, all nullable.
''' </summary>
Public Class JALTAREX_SECONDARYResult
    Private _SECONDARYCreateDate As Nullable(Of Date)
    Private _SECONDARYCREATEUSERID As Nullable(Of Guid)
    ''' <summary>
    ''' Contact id held as a plain Guid; no contact data is loaded with it.
    ''' </summary>
    Private _SECONDARYCONTACTID As Nullable(Of Guid)
    Private _SECONDARYSECONDARYID As Nullable(Of Guid)

    ''' <summary>
    ''' Name uses mixed case, "Create Date", unlike the upper-case CREATEUSERID column below; each
    ''' Name must keep the spelling of its column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY Create Date", Storage:="_SECONDARYCreateDate", DbType:="DateTime")> _
    Public Property SECONDARYCreateDate() As Nullable(Of Date)
        Get
            Return Me._SECONDARYCreateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If Not Me._SECONDARYCreateDate.Equals(value) Then
                Me._SECONDARYCreateDate = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CREATEUSERID", Storage:="_SECONDARYCREATEUSERID", DbType:="UniqueIdentifier")> _
    Public Property SECONDARYCREATEUSERID() As Nullable(Of Guid)
        Get
            Return Me._SECONDARYCREATEUSERID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._SECONDARYCREATEUSERID.Equals(value) Then
                Me._SECONDARYCREATEUSERID = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY CONTACTID", Storage:="_SECONDARYCONTACTID", DbType:="UniqueIdentifier")> _
    Public Property SECONDARYCONTACTID() As Nullable(Of Guid)
        Get
            Return Me._SECONDARYCONTACTID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._SECONDARYCONTACTID.Equals(value) Then
                Me._SECONDARYCONTACTID = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Key of the row; Nothing when NULL, distinct from Guid.Empty.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SECONDARY SECONDARYID", Storage:="_SECONDARYSECONDARYID", DbType:="UniqueIdentifier")> _
    Public Property SECONDARYSECONDARYID() As Nullable(Of Guid)
        Get
            Return Me._SECONDARYSECONDARYID
        End Get
        Set(ByVal value As Nullable(Of Guid))
            If Not Me._SECONDARYSECONDARYID.Equals(value) Then
                Me._SECONDARYSECONDARYID = value
            End If
        End Set
    End Property
End Class
