Imports System.ComponentModel

''' <summary>
''' One ingredient of the Quick Add Calculator (QA): its name, nicotine strength in mg/ml, PG and
''' VG shares in percent and volume in ml. The same class holds the totals of the whole mix.
''' </summary>
Public Class NA
    Public Property Name As String
    Public Property Nicotine As Decimal
    Public Property PG As Decimal
    Public Property VG As Decimal
    Public Property Volume As Decimal

    Public Sub New()
    End Sub

    Public Sub New(name As String, nicotine As Decimal, pg As Decimal, vg As Decimal, volume As Decimal)
        Me.Name = name
        Me.Nicotine = nicotine
        Me.PG = pg
        Me.VG = vg
        Me.Volume = volume
    End Sub

    ''' <summary>
    ''' Puts into total the volume of all the ingredients and their nicotine, PG and VG weighted by
    ''' volume; with no volume at all these are 0.
    ''' </summary>
    Public Shared Sub SetValues(total As NA, ingredients As BindingList(Of NA))
        total.Volume = ingredients.Sum(Function(i) i.Volume)
        If total.Volume = 0 Then
            total.Nicotine = 0
            total.PG = 0
            total.VG = 0
            Return
        End If
        total.Nicotine = ingredients.Sum(Function(i) i.Nicotine * i.Volume) / total.Volume
        total.PG = ingredients.Sum(Function(i) i.PG * i.Volume) / total.Volume
        total.VG = ingredients.Sum(Function(i) i.VG * i.Volume) / total.Volume
    End Sub

End Class
