' Sorts ListView rows by one column for a CSListView: a header item is always placed first and a
' footer item last, whatever the column or direction. Column 0 of items with a non-empty image
' list is ranked by image key or index. Any other column is compared as dates when both texts look
' like dotted dates, as numbers when both look numeric, and otherwise as case-insensitive text.
' The column and direction are fixed at construction.
Option Strict On
Imports System.Windows.Forms
''' <summary>
''' This class is an Implementation of the IComparer interface.
''' </summary>
Public Class ListViewItemComparer
  Implements IComparer
  ''' <summary>
  ''' Index of the subitem whose text is compared; 0 is the item's own text and also enables the
  ''' image comparison.
  ''' </summary>
  Private _Col As Integer
  ''' <summary>
  ''' When False, each branch swaps its operands so the order is reversed.
  ''' </summary>
  Private _Ascending As Boolean
  ''' <summary>
  ''' Leaves _Ascending at its default False, so this constructor sorts column 0 in descending
  ''' order.
  ''' </summary>
  Public Sub New()
    _Col = 0
  End Sub
  Public Sub New(column As Integer, Ascending As Boolean)

    _Col = column
    _Ascending = Ascending
  End Sub
  ' Return 1 if x > y
  ' Return -1 if x < y
  ' Return 0 if x = y
  Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
    Try

      Dim Item1 As ListViewItem = CType(x, ListViewItem)
      Dim Item2 As ListViewItem = CType(y, ListViewItem)
      ' If the owning list is not a CSListView, DirectCast throws and the catch returns 0.
      If Item1.ListView IsNot Nothing Then
        Dim listView As CSListView = DirectCast(Item1.ListView, CSListView)
        If listView.HeaderListViewItem Is Item1 Then Return -1
        If listView.HeaderListViewItem Is Item2 Then Return 1
        If listView.FooterListViewItem Is Item1 Then Return 1
        If listView.FooterListViewItem Is Item2 Then Return -1
      End If
      ' An item with no key and no index, or whose key is missing from its image list, compares as
      ' an empty string.
      If (_Col = 0 And Item1.ImageList IsNot Nothing AndAlso Item1.ImageList.Images.Count > 0) Then
        Dim I1 As String = String.Empty
        Dim I2 As String = String.Empty
        If Not String.IsNullOrWhiteSpace(Item1.ImageKey) AndAlso Item1.ImageList.Images.ContainsKey(item1.ImageKey) Then

          I1 = Item1.ImageKey
        ElseIf String.IsNullOrWhiteSpace(Item1.ImageKey) AndAlso Not (Item1.ImageIndex < 0) Then
          I1 = CStr(Item1.ImageIndex)
        End If
        If Not String.IsNullOrWhiteSpace(Item2.ImageKey) AndAlso Item2.ImageList.Images.ContainsKey(Item2.ImageKey) Then
          I2 = Item2.ImageKey
        ElseIf String.IsNullOrWhiteSpace(Item2.ImageKey) AndAlso Not (Item2.ImageIndex < 0) Then
          I2 = CStr(Item2.ImageIndex)
        End If
        If _Ascending Then
          Return String.Compare(I1, I2)
        Else
          Return String.Compare(I2, I1)
        End If
      End If

      ' The first and last dot positions are used below: the date branch needs them exactly three
      ' apart, as in a dd.MM.yyyy shape with dots at positions 2 and 5.
      Dim P1 = Item1.SubItems(_Col).Text.IndexOf(".")
      Dim P2 = Item2.SubItems(_Col).Text.IndexOf(".")
      Dim LP1 = Item1.SubItems(_Col).Text.LastIndexOf(".")
      Dim LP2 = Item2.SubItems(_Col).Text.LastIndexOf(".")
      ' Each " - " is replaced by a space so that a date and a time joined by a dash parse as one
      ' value.
      If IsDate(Item1.SubItems(_Col).Text.Replace(" - ", " ")) And (LP1 - P1 = 3) And IsDate(Item2.SubItems(_Col).Text.Replace(" - ", " ")) And (LP2 - P2 = 3) Then

        If _Ascending Then
          Return Date.Compare(Convert.ToDateTime(Item1.SubItems(_Col).Text.Replace(" - ", " ")), Convert.ToDateTime(Item2.SubItems(_Col).Text.Replace(" - ", " ")))
        Else
          Return Date.Compare(Convert.ToDateTime(Item2.SubItems(_Col).Text.Replace(" - ", " ")), Convert.ToDateTime(Item1.SubItems(_Col).Text.Replace(" - ", " ")))
        End If
      ElseIf (Not Item1.SubItems(_Col).Text.Contains("E") And Not Item2.SubItems(_Col).Text.Contains("E")) And
                  (IsNumeric(Item1.SubItems(_Col).Text) And
                  Not Item1.SubItems(_Col).Text.EndsWith("-") And Not Item1.SubItems(_Col).Text.EndsWith("+") And Not Item1.SubItems(_Col).Text.StartsWith(")") And Not Item1.SubItems(_Col).Text.StartsWith("(") And Not Item1.SubItems(_Col).Text.EndsWith(")") And Not Item1.SubItems(_Col).Text.EndsWith("(")) And
                  (IsNumeric(Item2.SubItems(_Col).Text) And
                  Not Item2.SubItems(_Col).Text.EndsWith("-") And Not Item2.SubItems(_Col).Text.EndsWith("+") And Not Item2.SubItems(_Col).Text.StartsWith(")") And Not Item2.SubItems(_Col).Text.StartsWith("(") And Not Item2.SubItems(_Col).Text.EndsWith(")") And Not Item2.SubItems(_Col).Text.EndsWith("(")) Then
        ' Reached only when both texts are numeric, contain no E, and have no trailing sign or
        ' enclosing parenthesis, so text such as "5-" or "(5)" is compared as text instead.
        If _Ascending Then
          Return Convert.ToDouble(Item1.SubItems(_Col).Text).CompareTo(Convert.ToDouble(Item2.SubItems(_Col).Text))
        Else
          Return Convert.ToDouble(Item2.SubItems(_Col).Text).CompareTo(Convert.ToDouble(Item1.SubItems(_Col).Text))
        End If
      Else
        ' Upper-casing both texts makes this fallback ignore case.
        If _Ascending Then
          Return String.Compare(Item1.SubItems(_Col).Text.ToUpper(), Item2.SubItems(_Col).Text.ToUpper())
        Else
          Return String.Compare(Item2.SubItems(_Col).Text.ToUpper(), Item1.SubItems(_Col).Text.ToUpper())
        End If
      End If
    Catch
      ' Any exception, such as _Col beyond the subitem count, ranks x and y as equal.
      Return 0
    End Try
  End Function
End Class
