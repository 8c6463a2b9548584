Imports SmartGen.Resources
Imports SmartGen.Specialized.XmlFile
Imports SmartGen.Specialized.Communication

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    Friend WithEvents LblC_1620 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents turns this field into a property, so assigning a new Label unhooks any
    ''' Handles-clause handlers from the previous control and hooks them to the new one; setting the
    ''' field to Nothing leaves those handlers attached to no control.
    ''' </summary>
    Friend WithEvents LblC_1618 As System.Windows.Forms.Label
    Friend WithEvents LblC_1627 As System.Windows.Forms.Label
    Friend WithEvents LblC_1625 As System.Windows.Forms.Label
    Friend WithEvents LblC_1623 As System.Windows.Forms.Label
    ''' <summary>
    ''' A field declared this way holds Nothing until a Label is assigned to it, and reading a
    ''' member such as Text before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents LblC_1621 As System.Windows.Forms.Label
    Friend WithEvents LblC_1619 As System.Windows.Forms.Label
    Friend WithEvents LblC_1617 As System.Windows.Forms.Label
    Friend WithEvents LblC_1616 As System.Windows.Forms.Label
    Friend WithEvents LblC_1614 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations has no effect on where the labels appear or on their tab
    ''' order, since a field's position in a Windows Forms class does not affect layout.
    ''' </summary>
    Friend WithEvents LblC_1612 As System.Windows.Forms.Label
    Friend WithEvents LblC_1610 As System.Windows.Forms.Label
    Friend WithEvents LblC_1608 As System.Windows.Forms.Label
    Friend WithEvents LblC_1615 As System.Windows.Forms.Label
    Friend WithEvents LblC_1613 As System.Windows.Forms.Label
    Friend WithEvents LblC_1611 As System.Windows.Forms.Label
    Friend WithEvents LblC_1609 As System.Windows.Forms.Label
    Friend WithEvents LblC_1607 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these labels, not only the
    ''' form itself.
    ''' </summary>
    Friend WithEvents LblC_1606 As System.Windows.Forms.Label
    Friend WithEvents LblC_1605 As System.Windows.Forms.Label
    Friend WithEvents LblC_1604 As System.Windows.Forms.Label
    Friend WithEvents LblC_1603 As System.Windows.Forms.Label
    Friend WithEvents LblC_1602 As System.Windows.Forms.Label
    Friend WithEvents LblC_1601 As System.Windows.Forms.Label
    ''' <summary>
    ''' The LblV_ group uses the same numeric suffixes as the LblC_ group, so a number such as 1601
    ''' names one field in each group.
    ''' </summary>
    Friend WithEvents LblV_1628 As System.Windows.Forms.Label
    Friend WithEvents LblV_1626 As System.Windows.Forms.Label
    Friend WithEvents LblV_1624 As System.Windows.Forms.Label
    Friend WithEvents LblV_1622 As System.Windows.Forms.Label
    Friend WithEvents LblV_1620 As System.Windows.Forms.Label
    Friend WithEvents LblV_1618 As System.Windows.Forms.Label
    Friend WithEvents LblV_1616 As System.Windows.Forms.Label
    Friend WithEvents LblV_1614 As System.Windows.Forms.Label
    Friend WithEvents LblV_1612 As System.Windows.Forms.Label
    Friend WithEvents LblV_1610 As System.Windows.Forms.Label
    Friend WithEvents LblV_1608 As System.Windows.Forms.Label
    Friend WithEvents LblV_1606 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each LblV_ field is a distinct Label even where its suffix matches a LblC_ field, so
    ''' changing LblV_1605 has no effect on LblC_1605.
    ''' </summary>
    Friend WithEvents LblV_1605 As System.Windows.Forms.Label
    Friend WithEvents LblV_1604 As System.Windows.Forms.Label
    Friend WithEvents LblV_1603 As System.Windows.Forms.Label
    Friend WithEvents LblV_1602 As System.Windows.Forms.Label
    Friend WithEvents LblV_1601 As System.Windows.Forms.Label
    Friend WithEvents LblV_1627 As System.Windows.Forms.Label
    Friend WithEvents LblV_1625 As System.Windows.Forms.Label
    Friend WithEvents LblV_1623 As System.Windows.Forms.Label
    Friend WithEvents LblV_1621 As System.Windows.Forms.Label
    Friend WithEvents LblV_1619 As System.Windows.Forms.Label
    Friend WithEvents LblV_1617 As System.Windows.Forms.Label
    Friend WithEvents LblV_1615 As System.Windows.Forms.Label
    Friend WithEvents LblV_1613 As System.Windows.Forms.Label
    Friend WithEvents LblV_1611 As System.Windows.Forms.Label
    Friend WithEvents LblV_1609 As System.Windows.Forms.Label
    Friend WithEvents LblV_1607 As System.Windows.Forms.Label
    ''' <summary>
    ''' The suffixes 1629 to 1632 are declared out of numeric order, with 1630 and 1631 before 1629,
    ''' which has no effect on the form's behaviour.
    ''' </summary>
    Friend WithEvents LblV_1630 As System.Windows.Forms.Label
    Friend WithEvents LblV_1631 As System.Windows.Forms.Label
    Friend WithEvents LblV_1629 As System.Windows.Forms.Label
    Friend WithEvents LblC_1631 As System.Windows.Forms.Label
    Friend WithEvents LblC_1630 As System.Windows.Forms.Label
    Friend WithEvents LblC_1629 As System.Windows.Forms.Label
    Friend WithEvents LblV_1632 As System.Windows.Forms.Label
    ''' <summary>
    ''' As the last WithEvents field, this label also stays Nothing until assigned, and the same
    ''' rules on handler rewiring apply.
    ''' </summary>
    Friend WithEvents LblC_1632 As System.Windows.Forms.Label

    ''' <summary>
    ''' This is Nothing until assigned. The &amp; operator treats Nothing as an empty string, so
    ''' joining it to a value before it is set yields the bare value without an error.
    ''' </summary>
    Dim FlexibleFlowUnit As String
    ''' <summary>
    ''' Because this is a field and not a local, its content survives between calls. A routine that
    ''' reads it without writing first sees whatever the last routine left there.
    ''' </summary>
    Dim tmpStr As String
End Class
