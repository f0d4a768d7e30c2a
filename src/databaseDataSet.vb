' Builds an untyped DataSet of three tables made column by column, plus ODBC adapters that read
' those tables into a DataTable or change them in the database. Every adapter query goes through
' Tablo: Komut binds positional ? parameters on a new connection from the databaseConnectionString
' setting, then Doldur fills a caller's table or Calistir runs a statement and returns the
' affected row count. TableAdapterManager only holds adapters and option values and runs no query.
Imports System.Data.Odbc
Imports System.Globalization

''' <summary>
''' The tables DERS, SES and DERSANE, with their columns in the order that the forms read by
''' index.
''' </summary>
Public Class databaseDataSet
    Inherits DataSet

    Public Sub New()
        ' Column names must equal those in the adapters' SELECT lists, since Fill maps result
        ' columns by name and would add a new column for a name not found here.
        Tablo("DERS", "ID", GetType(Integer), "GUN", GetType(String), "DERS", GetType(Integer), "OGSAAT", GetType(Date), "TGSAAT", GetType(Date), "TCSAAT", GetType(Date), "OGSES", GetType(String), "TGSES", GetType(String), "TCSES", GetType(String))
        Tablo("SES", "ID", GetType(Integer), "TIP", GetType(String), "TUR", GetType(String), "DOSYA", GetType(String))
        ' LOGO is typed Object, so Fill keeps whatever the driver returns for it without
        ' conversion.
        Tablo("DERSANE", "ID", GetType(Integer), "AD", GetType(String), "ADRES", GetType(String), "TEL1", GetType(String), "TEL2", GetType(String), "TEL3", GetType(String), "FAX", GetType(String), "KURULUS_TARIHI", GetType(Date), "KURUCUSU", GetType(String), "LOGO", GetType(Object), "ZIL_SURESI", GetType(Integer), "MELODI_FARKI", GetType(Integer))
    End Sub

    ''' <summary>
    ''' Reads sutunlar as name, type pairs: ("SES", "ID", GetType(Integer), "TIP", GetType(String))
    ''' adds ID at i = 0 and TIP at i = 2; an odd count makes sutunlar(i + 1) throw, and adding a
    ''' table name twice throws too.
    ''' </summary>
    Private Sub Tablo(ByVal ad As String, ByVal ParamArray sutunlar() As Object)
        Dim tablo As DataTable = Tables.Add(ad)
        For i As Integer = 0 To sutunlar.Length - 1 Step 2
            tablo.Columns.Add(sutunlar(i), sutunlar(i + 1))
        Next
    End Sub

    Public ReadOnly Property DERS As DataTable
        Get
            Return Tables("DERS")
        End Get
    End Property

    Public ReadOnly Property SES As DataTable
        Get
            Return Tables("SES")
        End Get
    End Property

    Public ReadOnly Property DERSANE As DataTable
        Get
            Return Tables("DERSANE")
        End Get
    End Property
End Class

Namespace databaseDataSetTableAdapters

    ''' <summary>
    ''' Runs the adapters' queries on the database that databaseConnectionString names.
    ''' </summary>
    Public MustInherit Class Tablo
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' False unless set: no table here has a primary key, so filling the same table twice
        ''' without clearing appends a second copy of every row.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' ODBC binds ? markers by position, so the "?" names are ignored and degerler must follow
        ''' the order of the markers in sql. Nothing becomes DBNull.Value, giving NULL; an empty
        ''' array, as from TumunuSil, adds no parameters.
        ''' </summary>
        Private Function Komut(ByVal sql As String, ByVal degerler() As Object) As OdbcCommand
            Dim sonuc As New OdbcCommand(sql, New OdbcConnection(My.Settings.databaseConnectionString))
            For Each deger As Object In degerler
                sonuc.Parameters.AddWithValue("?", If(deger, DBNull.Value))
            Next
            Return sonuc
        End Function

        ''' <summary>
        ''' Returns the rows the statement affected, 0 when its WHERE matches none; Finally closes
        ''' the connection even when the statement throws, and the exception still reaches the
        ''' caller.
        ''' </summary>
        Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Using islem As OdbcCommand = Komut(sql, degerler)
                islem.Connection.Open()
                Try
                    Return islem.ExecuteNonQuery()
                Finally
                    islem.Connection.Close()
                End Try
            End Using
        End Function

        ''' <summary>
        ''' The connection is not opened here because DataAdapter.Fill opens and closes it itself.
        ''' Returns the rows added; clearing runs first, so a failing query still leaves the table
        ''' empty.
        ''' </summary>
        Protected Function Doldur(ByVal tablo As DataTable, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            If ClearBeforeFill Then tablo.Clear()
            Using islem As OdbcCommand = Komut(sql, degerler), uyarlayici As New OdbcDataAdapter(islem)
                Return uyarlayici.Fill(tablo)
            End Using
        End Function

        ''' <summary>
        ''' A time is kept as Jet keeps a Date without a day: 1899-12-30 and the time.
        ''' </summary>
        Protected Shared Function Saat(ByVal deger As Object) As String
            ' Example: any day at 14:05:30 gives "1899-12-30 14:05:30"; Nothing converts to the
            ' default Date and gives midnight, not NULL. HH and the invariant culture keep the
            ' text 24-hour and independent of the machine's locale.
            Return "1899-12-30 " & CDate(deger).ToString("HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class DERSTableAdapter
        Inherits Tablo

        Public Function GuneGoreBul(ByVal tablo As DataTable, ByVal GUN As String) As Integer
            Return Doldur(tablo, "SELECT ID, GUN, DERS, OGSAAT, TGSAAT, TCSAAT, OGSES, TGSES, TCSES FROM DERS WHERE GUN = ?", GUN)
        End Function

        Public Function Insert(ByVal GUN As String, ByVal DERS As Object, ByVal OGSAAT As Object, ByVal TGSAAT As Object, ByVal TCSAAT As Object, ByVal OGSES As Object, ByVal TGSES As Object, ByVal TCSES As Object) As Integer
            ' ID is not sent; the three hours go through Saat and the rest through Komut's
            ' Nothing-to-NULL rule.
            Return Calistir("INSERT INTO DERS (GUN, DERS, OGSAAT, TGSAAT, TCSAAT, OGSES, TGSES, TCSES) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", GUN, DERS, Saat(OGSAAT), Saat(TGSAAT), Saat(TCSAAT), OGSES, TGSES, TCSES)
        End Function

        Public Function Guncelle(ByVal GUN As String, ByVal DERS As Object, ByVal OGSAAT As Object, ByVal TGSAAT As Object, ByVal TCSAAT As Object, ByVal OGSES As Object, ByVal TGSES As Object, ByVal TCSES As Object, ByVal ID As Object) As Integer
            ' ID comes last because its marker ends the statement; returns 0 when no row has that
            ' ID.
            Return Calistir("UPDATE DERS SET GUN = ?, DERS = ?, OGSAAT = ?, TGSAAT = ?, TCSAAT = ?, OGSES = ?, TGSES = ?, TCSES = ? WHERE ID = ?", GUN, DERS, Saat(OGSAAT), Saat(TGSAAT), Saat(TCSAAT), OGSES, TGSES, TCSES, ID)
        End Function

        Public Function BirSatirSil(ByVal ID As Object) As Integer
            Return Calistir("DELETE FROM DERS WHERE ID = ?", ID)
        End Function

        Public Function GuneGoreSil(ByVal GUN As String) As Integer
            Return Calistir("DELETE FROM DERS WHERE GUN = ?", GUN)
        End Function

        Public Function TumunuSil() As Integer
            Return Calistir("DELETE FROM DERS")
        End Function
    End Class

    Public Class SESTableAdapter
        Inherits Tablo

        Public Function TipeGoreSec(ByVal tablo As DataTable, ByVal TIP As String) As Integer
            Return Doldur(tablo, "SELECT ID, TIP, TUR, DOSYA FROM SES WHERE TIP = ?", TIP)
        End Function

        Public Function Insert(ByVal TIP As String, ByVal TUR As String, ByVal DOSYA As String) As Integer
            Return Calistir("INSERT INTO SES (TIP, TUR, DOSYA) VALUES (?, ?, ?)", TIP, TUR, DOSYA)
        End Function

        Public Function Sil(ByVal TIP As String, ByVal DOSYA As String) As Integer
            ' A row is deleted only when both TIP and DOSYA match, so the same file under another
            ' type stays, while duplicate rows of the pair are all deleted.
            Return Calistir("DELETE FROM SES WHERE TIP = ? AND DOSYA = ?", TIP, DOSYA)
        End Function
    End Class

    Public Class DERSANETableAdapter
        Inherits Tablo

        Public Function Fill(ByVal tablo As DataTable) As Integer
            Return Doldur(tablo, "SELECT ID, AD, ADRES, TEL1, TEL2, TEL3, FAX, KURULUS_TARIHI, KURUCUSU, LOGO, ZIL_SURESI, MELODI_FARKI FROM DERSANE")
        End Function

        Public Function Zil_Guncelle(ByVal ZIL_SURESI As Integer) As Integer
            ' No WHERE clause, so every DERSANE row gets the new value; the same holds for
            ' Fark_Guncelle and Yayin_Guncelle.
            Return Calistir("UPDATE DERSANE SET ZIL_SURESI = ?", ZIL_SURESI)
        End Function

        Public Function Fark_Guncelle(ByVal MELODI_FARKI As Integer) As Integer
            Return Calistir("UPDATE DERSANE SET MELODI_FARKI = ?", MELODI_FARKI)
        End Function

        Public Function Yayin_Guncelle(ByVal KURUCUSU As String) As Integer
            Return Calistir("UPDATE DERSANE SET KURUCUSU = ?", KURUCUSU)
        End Function
    End Class

    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property DERSTableAdapter As DERSTableAdapter
        Public Property SESTableAdapter As SESTableAdapter
        Public Property DERSANETableAdapter As DERSANETableAdapter
        Public Property ANONSTableAdapter As Object
        Public Property TENEFFUSTableAdapter As Object
        Public Property TENEFFUS_DETAYTableAdapter As Object
    End Class
End Namespace
