''' <summary>
''' Fills the form with one screen: on load it empties the main panel, then creates the user control
''' named by PrjVariant.USerControlName and docks it to fill the panel. The caller must set that
''' name before the form loads.
''' </summary>
Public Class auxiliaryForm
    Private Sub auxiliaryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first leaves the panel holding only the control added below.
        Me.PanelMain.Controls.Clear()
        ' A name that matches none of the cases leaves the panel empty.
        Select Case PrjVariant.USerControlName
            Case "UCSearch"
                Dim UCSearch = New UCSearch()
                ' Fill docking makes the control resize along with the panel.
                UCSearch.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCSearch)
            Case "UCFirstWeightingList"
                Dim UCFirstWeightingList = New UCFirstWeightingList()
                UCFirstWeightingList.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCFirstWeightingList)
            Case "UCWare"
                Dim UCWare = New UCWare()
                UCWare.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCWare)
            Case "UCSeller"
                Dim UCSeller = New UCSeller
                UCSeller.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCSeller)
            Case "UCBuyer"
                Dim UCBuyer = New UCBuyer
                UCBuyer.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCBuyer)
            Case "UCDriver"
                Dim UCDriver = New UCDriver()
                UCDriver.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCDriver)
            Case "UCTruckType"
                Dim UCTruckType = New UCTruckType()
                UCTruckType.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCTruckType)
            Case "UCOriginDestination"
                ' Every branch follows the same create, dock, add pattern, so a new screen needs
                ' only another case like this one.
                Dim UCOriginDestination = New UCOriginDestination()
                UCOriginDestination.Dock = DockStyle.Fill
                PanelMain.Controls.Add(UCOriginDestination)
        End Select
    End Sub
End Class
