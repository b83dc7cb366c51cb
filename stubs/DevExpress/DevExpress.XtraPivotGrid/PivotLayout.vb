' Plain stand-in for DevExpress (DevExpress.XtraPivotGrid): a pivot grid's layout saved to and restored from a stream as plain XML; not the vendor's product.
Imports System.IO
Imports System.Xml.Linq

Namespace DevExpress.XtraPivotGrid

    Partial Public Class PivotGridControl

        ''' <summary>Writes each field's area, position, visibility, sort and summary, by field name.</summary>
        Public Sub SaveLayoutToStream(stream As Stream)
            Dim layout As New XElement("PivotLayout")
            For Each f As PivotGridField In Fields
                layout.Add(New XElement("Field", New XAttribute("Name", If(f.Name, "")), New XAttribute("FieldName", If(f.FieldName, "")),
                                        New XAttribute("Area", f.Area.ToString()), New XAttribute("AreaIndex", f.AreaIndex),
                                        New XAttribute("Visible", f.Visible), New XAttribute("SortOrder", f.SortOrder.ToString()),
                                        New XAttribute("SummaryType", f.SummaryType.ToString()), New XAttribute("Width", f.Width)))
            Next
            layout.Save(stream)
        End Sub

        ''' <summary>Puts back what SaveLayoutToStream wrote on the fields of the same name; other fields stay as they are.</summary>
        Public Sub RestoreLayoutFromStream(stream As Stream)
            Dim layout As XElement = XElement.Load(stream)
            BeginUpdate()
            Try
                For Each e As XElement In layout.Elements("Field")
                    Dim nombre As String = CStr(e.Attribute("Name"))
                    Dim campo As String = CStr(e.Attribute("FieldName"))
                    Dim f As PivotGridField = Fields.Cast(Of PivotGridField)().FirstOrDefault(Function(x) If(String.IsNullOrEmpty(nombre), x.FieldName = campo, x.Name = nombre))
                    If f Is Nothing Then Continue For
                    f.Area = CType([Enum].Parse(GetType(PivotArea), CStr(e.Attribute("Area"))), PivotArea)
                    f.AreaIndex = CInt(e.Attribute("AreaIndex"))
                    f.Visible = CBool(e.Attribute("Visible"))
                    f.SortOrder = CType([Enum].Parse(GetType(PivotSortOrder), CStr(e.Attribute("SortOrder"))), PivotSortOrder)
                    f.SummaryType = CType([Enum].Parse(GetType(DevExpress.Data.PivotGrid.PivotSummaryType), CStr(e.Attribute("SummaryType"))), DevExpress.Data.PivotGrid.PivotSummaryType)
                    f.Width = CInt(e.Attribute("Width"))
                Next
            Finally
                EndUpdate()
            End Try
        End Sub

    End Class

End Namespace
