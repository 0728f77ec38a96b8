' Microsoft Excel の代替 (stand-in)。COM も Excel もないため、CreateObject("Excel.Application") はこのクラスを作る。
' frmSql が呼ぶメンバーだけを持ち、書かれたセルを覚え、Visible = True で先頭シートの行をタブ区切りで標準出力へ書く。

<System.Runtime.InteropServices.ProgId("Excel.Application")> _
Public Class Application
    Public ReadOnly Workbooks As New Workbooks

    Public WriteOnly Property Visible As Boolean
        Set(ByVal value As Boolean)
            ' In this stub, setting Visible writes the first sheet of each workbook to standard
            ' output instead of showing an Excel window, and False does nothing.
            If value Then
                For Each objBook As Workbook In Workbooks.m_lstBook
                    objBook.Worksheets(1).msub_print()
                Next
            End If
        End Set
    End Property
End Class

Public Class Workbooks
    Friend ReadOnly m_lstBook As New List(Of Workbook)

    Public Function Add() As Workbook
        m_lstBook.Add(New Workbook)
        Return m_lstBook(m_lstBook.Count - 1)
    End Function
End Class

Public Class Workbook
    Private ReadOnly m_objSheet As New Worksheet

    'シートは 1 枚
    Public ReadOnly Property Worksheets(ByVal intIndex As Integer) As Worksheet
        Get
            ' Every index returns the same single sheet here, whereas Excel's Worksheets(n) picks
            ' the nth sheet.
            Return m_objSheet
        End Get
    End Property
End Class

Public Class Worksheet
    Friend ReadOnly m_dicCell As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))

    Public ReadOnly Property Cells(ByVal intRow As Integer, ByVal intCol As Integer) As Range
        Get
            Return New Range(Me, intRow, intCol)
        End Get
    End Property

    '埋まった行を、1 列目から最後の列までタブ区切りで出力する
    Friend Sub msub_print()
        Dim intColMax As Integer = 0
        For Each dicRow As SortedDictionary(Of Integer, Object) In m_dicCell.Values
            intColMax = Math.Max(intColMax, dicRow.Keys.Max())
        Next
        For Each dicRow As SortedDictionary(Of Integer, Object) In m_dicCell.Values
            Dim strCell(intColMax - 1) As String
            For Each kv As KeyValuePair(Of Integer, Object) In dicRow
                strCell(kv.Key - 1) = Convert.ToString(kv.Value)
            Next
            Console.WriteLine(String.Join(vbTab, strCell))
        Next
        Console.Out.Flush()
    End Sub
End Class

Public Class Range
    Private ReadOnly m_objSheet As Worksheet
    Private ReadOnly m_intRow As Integer
    Private ReadOnly m_intCol As Integer

    Friend Sub New(ByVal objSheet As Worksheet, ByVal intRow As Integer, ByVal intCol As Integer)
        m_objSheet = objSheet
        m_intRow = intRow
        m_intCol = intCol
    End Sub

    Public WriteOnly Property Value As Object
        Set(ByVal value As Object)
            If Not m_objSheet.m_dicCell.ContainsKey(m_intRow) Then
                m_objSheet.m_dicCell(m_intRow) = New SortedDictionary(Of Integer, Object)
            End If
            m_objSheet.m_dicCell(m_intRow)(m_intCol) = value
        End Set
    End Property
End Class
