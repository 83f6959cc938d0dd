Imports System.Data.Common

Namespace Global.Araclar

    ''' <summary>
    ''' Database calls through DbProviderFactories on the main connection (S_CONNECTION, S_PROVIDER),
    ''' which FrmGirisKart sets from the vendor page. DbHelperExt reuses these methods on another one.
    ''' </summary>
    Public Class DBHelper
        Public Shared S_CONNECTION As String = String.Empty
        Public Shared S_PROVIDER As String = "System.Data.SqlClient"

        ''' <summary>
        ''' Every mode saves the table's added, changed and deleted rows; the name tells what the
        ''' caller is saving.
        ''' </summary>
        Public Enum RecMode
            Insert = 1
            Add = 1
            AddOnly = 1
            Ekle = 1
            Guncelle = 4
            InsUp = 10
            Kapat = 10
        End Enum

        Public Structure Parameters
            Public ParamName As String
            Public ParamValue As Object
        End Structure

        Protected Overridable ReadOnly Property Baglanti As String
            Get
                Return S_CONNECTION
            End Get
        End Property

        Protected Overridable ReadOnly Property Saglayici As String
            Get
                Return S_PROVIDER
            End Get
        End Property

        Private Function Fabrika() As DbProviderFactory
            Return DbProviderFactories.GetFactory(Saglayici)
        End Function

        Private Function BaglantiAc() As DbConnection
            Dim cn As DbConnection = Fabrika().CreateConnection()
            cn.ConnectionString = Baglanti
            cn.Open()
            Return cn
        End Function

        Private Function Komut(cn As DbConnection, tip As CommandType, sql As String, prm() As Parameters) As DbCommand
            Dim cmd As DbCommand = cn.CreateCommand()
            cmd.CommandType = tip
            cmd.CommandText = sql
            If prm IsNot Nothing Then
                For Each p As Parameters In prm
                    Dim dp As DbParameter = cmd.CreateParameter()
                    dp.ParameterName = p.ParamName
                    dp.Value = If(p.ParamValue, DBNull.Value)
                    cmd.Parameters.Add(dp)
                Next
            End If
            Return cmd
        End Function

        Public Function DataAdapter(tip As CommandType, sql As String) As DataSet
            Return DataAdapter(tip, sql, Nothing)
        End Function

        Public Function DataAdapter(tip As CommandType, sql As String, prm() As Parameters) As DataSet
            Dim ds As New DataSet
            Using cn As DbConnection = BaglantiAc()
                Using da As DbDataAdapter = Fabrika().CreateDataAdapter()
                    da.SelectCommand = Komut(cn, tip, sql, prm)
                    da.Fill(ds)
                End Using
            End Using
            Return ds
        End Function

        Public Function ExecuteNonQuery(tip As CommandType, sql As String) As Integer
            Using cn As DbConnection = BaglantiAc()
                Return Komut(cn, tip, sql, Nothing).ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Writes the table's added, changed and deleted rows to the table of selectSql (changed and
        ''' deleted rows found by key) and returns the identity of the last insert on that
        ''' connection (0 when nothing was inserted).
        ''' </summary>
        Public Function Fc_Kaydet(tablo As DataTable, kayitModu As RecMode, selectSql As String) As Long
            Using cn As DbConnection = BaglantiAc()
                Using da As DbDataAdapter = Fabrika().CreateDataAdapter()
                    da.SelectCommand = Komut(cn, CommandType.Text, selectSql, Nothing)
                    Using cb As DbCommandBuilder = Fabrika().CreateCommandBuilder()
                        cb.ConflictOption = ConflictOption.OverwriteChanges
                        cb.DataAdapter = da
                        da.Update(tablo)
                    End Using
                End Using
                Dim kimlik As Object = Komut(cn, CommandType.Text, "SELECT @@IDENTITY", Nothing).ExecuteScalar()
                If kimlik Is Nothing OrElse IsDBNull(kimlik) Then Return 0
                Return Convert.ToInt64(kimlik)
            End Using
        End Function
    End Class

End Namespace
