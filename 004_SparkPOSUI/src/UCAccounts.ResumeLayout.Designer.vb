Partial Class UCAccounts

    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.dteTillAccountDetails.Size = New System.Drawing.Size(118, 24)
        Me.dteTillAccountDetails.TabIndex = 77
        Me.dteFromBalanceDetails.EditValue = Nothing
        Me.dteFromBalanceDetails.Location = New System.Drawing.Point(51, 11)
        Me.dteFromBalanceDetails.Name = "dteFromBalanceDetails"
        Me.dteFromBalanceDetails.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteFromBalanceDetails.Properties.Appearance.Options.UseFont = True
        Me.dteFromBalanceDetails.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromBalanceDetails.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromBalanceDetails.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFromBalanceDetails.Properties.MaxLength = 50
        Me.dteFromBalanceDetails.Size = New System.Drawing.Size(118, 24)
        Me.dteFromBalanceDetails.TabIndex = 75
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(175, 14)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(30, 18)
        Me.LabelControl37.TabIndex = 78
        Me.LabelControl37.Text = "TILL"
        '
        'DxErrorProviderAccountType
        '
        Me.DxErrorProviderAccountType.ContainerControl = Me
        '
        'DxErrorProviderAccount
        '
        Me.DxErrorProviderAccount.ContainerControl = Me
        '
        'DxErrorProviderContact
        '
        Me.DxErrorProviderContact.ContainerControl = Me
        '
        'DxErrorProviderTaxCategory
        '
        Me.DxErrorProviderTaxCategory.ContainerControl = Me
        '
        'UCAccounts
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabPage)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Name = "UCAccounts"
        Me.Size = New System.Drawing.Size(874, 591)
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage.ResumeLayout(False)
        Me.XtraAccountList.ResumeLayout(False)
        CType(Me.NavigationFrameAccountList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameAccountList.ResumeLayout(False)
        Me.pgAccountList.ResumeLayout(False)
        Me.pgAccountList.PerformLayout()
        CType(Me.txtSearchAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAccountList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewAccountList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditAccountType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgAccountDetail.ResumeLayout(False)
        Me.pgAccountDetail.PerformLayout()
        CType(Me.spnAccountOpeningCR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnAccountOpeningDB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabAccountContact.ResumeLayout(False)
        Me.XtraTabAccountContact.PerformLayout()
        CType(Me.txtAccountFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountMobile2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountMobile1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountPhone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountPhone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabAccountAddress.ResumeLayout(False)
        CType(Me.grdAccountAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewAccountAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabAccountNote.ResumeLayout(False)
        CType(Me.txtAccountNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboNationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpTaxCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVATID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpAccountCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccountTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupAccountType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtacnbr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnCreditLimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraAccountType.ResumeLayout(False)
        CType(Me.NavigationFrameAccountType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameAccountType.ResumeLayout(False)
        Me.pgAccountTypeList.ResumeLayout(False)
        CType(Me.grdAccountType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewAccountType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditAccType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgAccountTypeDetail.ResumeLayout(False)
        Me.pgAccountTypeDetail.PerformLayout()
        CType(Me.txtAccountTypePrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgAccType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraContactList.ResumeLayout(False)
        CType(Me.NavigationFrameContactList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameContactList.ResumeLayout(False)
        Me.pgContactList.ResumeLayout(False)
        Me.pgContactList.PerformLayout()
        CType(Me.txtSearchContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdContactList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewContactList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgContactDetail.ResumeLayout(False)
        Me.pgContactDetail.PerformLayout()
        CType(Me.txtContactDocument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdContactAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewContactAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.txtContactNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactMobile2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactMobile1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMiddleName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPhone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactPhone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTaxCategory.ResumeLayout(False)
        CType(Me.NavigationFrameTaxCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameTaxCategory.ResumeLayout(False)
        Me.pgTaxCategoryList.ResumeLayout(False)
        CType(Me.grdTaxCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewTaxCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgTaxCategoryDetail.ResumeLayout(False)
        Me.pgTaxCategoryDetail.PerformLayout()
        CType(Me.txtTaxCategoryName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnTaxCategoryRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraAccountBalances.ResumeLayout(False)
        CType(Me.NavigationFrameAccountBalances, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameAccountBalances.ResumeLayout(False)
        Me.pgAccountBalances.ResumeLayout(False)
        Me.pgAccountBalances.PerformLayout()
        CType(Me.txtSearchAccountBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdAccountBalances, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAccountBalances, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgAccountBalancesDetail.ResumeLayout(False)
        Me.pgAccountBalancesDetail.PerformLayout()
        CType(Me.grdAccountDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewAccountDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillAccountDetails.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillAccountDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromBalanceDetails.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromBalanceDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderAccountType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderTaxCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
