Imports System.Data.SqlClient

''' <summary>
''' Barcode text for the Code 128 fonts of the label and trace forms, and the price-code label
''' queue (pricecodes.printed = 0 means the label still has to be printed).
''' </summary>
Public Class Class_barcode

    ''' <summary>
    ''' The characters a Code 128 font draws as the barcode of _text: start B, the text, the
    ''' checksum character and stop. Values 0-94 are the characters 32-126, values 95-106 the
    ''' characters 195-206 (start B is 204, stop is 206).
    ''' </summary>
    Public Shared Function StringToBarcode(ByVal _text As String) As String
        If _text Is Nothing Then _text = ""
        Dim _checksum As Integer = 104
        For i As Integer = 0 To _text.Length - 1
            _checksum += (i + 1) * (AscW(_text(i)) - 32)
        Next
        _checksum = _checksum Mod 103
        Dim _checkchar As Char
        If _checksum < 95 Then
            _checkchar = ChrW(_checksum + 32)
        Else
            _checkchar = ChrW(_checksum + 100)
        End If
        Return ChrW(204) & _text & _checkchar & ChrW(206)
    End Function

    ''' <summary>Sets the sales price and the number of labels to print of price code _id.</summary>
    Public Shared Function SaveSalesPrice(ByVal _id As Integer, ByVal _salesPrice As Decimal, ByVal _Qtyprint As Integer) As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "update pricecodes set salesPrice = @salesPrice, Qtyprint = @Qtyprint where id = @id"
            .Parameters.AddWithValue("@salesPrice", _salesPrice)
            .Parameters.AddWithValue("@Qtyprint", _Qtyprint)
            .Parameters.AddWithValue("@id", _id)
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function

    ''' <summary>Records every label still waiting in the queue as printed.</summary>
    Public Shared Function SaveAllprintedLabel() As Boolean
        Dim _command As New SqlCommand
        Dim k As Boolean = False
        Dim _conn22 As New SqlConnection()
        _conn22.ConnectionString = Class_center.ActiveDBConnection()
        _conn22.Open()
        With _command
            .Connection = _conn22
            .CommandType = CommandType.Text
            .CommandText = "update pricecodes set printed = 1 where printed = 0 or printed is null"
            k = .ExecuteNonQuery <> 0
        End With
        _conn22.Close()
        Return k
    End Function
End Class
