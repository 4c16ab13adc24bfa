''' <summary>
''' The address dialog of accounts and contacts. It edits the list it is given in place: AddNew
''' adds an address of the owner (OwnerId) to it, Edit changes the address at Index. Save closes
''' it with OK, Cancel leaves the list as it was.
''' </summary>
Public Class frmAddress

    Public Enum AddressScreenType
        AddNew
        Edit
    End Enum

    ''' <summary>
    ''' Whose address it is ("Account" or "Contact"), shown in the title.
    ''' </summary>
    Public ScreenName As String
    Public AddressScreenMode As AddressScreenType
    Public Index As Integer

    Private ReadOnly Addresses As List(Of Address)
    Private ReadOnly OwnerId As String

    Public Sub New(ByVal Addresses As List(Of Address), ByVal OwnerId As String)
        InitializeComponent()
        Me.Addresses = Addresses
        Me.OwnerId = OwnerId
    End Sub

    Private Sub frmAddress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = ScreenName & " Address"
        If AddressScreenMode = AddressScreenType.Edit Then
            With Addresses(Index)
                txtStreet.EditValue = .Street
                txtCity.EditValue = .City
                txtApartment.EditValue = .Apartment
                spnFloor.EditValue = .Floor
                memoRemarks.EditValue = .Remarks
            End With
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim objAddress As Address = If(AddressScreenMode = AddressScreenType.Edit, Addresses(Index), Address.NewAddress(OwnerId))
        objAddress.Street = txtStreet.Text.Trim
        objAddress.City = txtCity.Text.Trim
        objAddress.Apartment = txtApartment.Text.Trim
        objAddress.Floor = CInt(spnFloor.Value)
        objAddress.Remarks = memoRemarks.Text.Trim
        If AddressScreenMode = AddressScreenType.AddNew Then Addresses.Add(objAddress)
    End Sub

End Class
