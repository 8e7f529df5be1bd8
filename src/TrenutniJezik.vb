' Keeps a SQLite connection, a table and text fields, raises property-change notifications, and
' releases the connection through the standard dispose pattern.
Imports System.Data.SQLite
Imports System.ComponentModel
Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    Private PutDoBaze As String
    Private _TablicaJezici As DataTable

    Private _IDJezik As Integer

    Private dbBrojevi As SQLiteConnection



    Private _frmTraziDetaljnoPartneri_Text As String
    Private _frmTraziDetaljnoRacuni_Text As String


    Public Event PropertyChanged As PropertyChangedEventHandler _
    Implements INotifyPropertyChanged.PropertyChanged

    Private disposedValue As Boolean

    ''' <summary>
    ''' The connection is disposed only when disposing is True; disposedValue makes repeated calls
    ''' do nothing.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not disposedValue Then
            If disposing AndAlso dbBrojevi IsNot Nothing Then dbBrojevi.Dispose()
            disposedValue = True
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Finalization is skipped because cleanup already ran.
        GC.SuppressFinalize(Me)
    End Sub
End Class
