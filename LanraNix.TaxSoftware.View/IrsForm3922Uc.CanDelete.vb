Imports LanraNix
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsForm3922Uc
    Inherits System.Windows.Forms.UserControl

#Region "1. Variable Declaration"

#End Region

#Region "5. Constants"

#End Region

#Region "6. Delegates and Events"
#End Region

#Region "11. Private Methods"
#End Region

#Region "12. Public Methods"


    ''' <summary>
    ''' Returns True only when this call deletes the record; every path that keeps it clears the
    ''' void box and sets the parent's IsDeleted to False.
    ''' </summary>
    Public Function CanDelete() As Boolean

        Dim retVal As Boolean
        Dim parentFrm As DataList = TryCast(Me.ParentForm, DataList)

        retVal = True ' Set return value to true. 
        ' We need to delete the form, just do not delete while corrected form check box is checked.
        'If corrected form check box is checked, prompt a message box with OK click

        If Me.chkIsCorrected.Checked = True Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, vbCritical, EnumUtil.GetEnumDescription(parentFrm.SelectedIrsForm))
            Me.chkIsVoid.CheckState = CheckState.Unchecked
            retVal = False
            parentFrm.IsDeleted = False
        End If

        'Delete the form here.
        If retVal = True Then

            ' The printed check returns text, so only the exact string "True" counts as printed.
            If Me.Vm.IsPrinted3922(EnumUtil.GetEnumDescription(parentFrm.SelectedIrsForm)) = "True" Then

                'Click No for Delete form

                StringUtil.RetVar = MyMsg.XMsgBox(
                BaseIrsFormVm.VoidPrintedForm,
                EnumUtil.GetEnumDescription(parentFrm.SelectedIrsForm),
                MyMsg.FlagType.MB_YESNOCANCEL + MyMsg.FlagType.MB_ICONQUESTION,
                MyMsg.DefaultButton.Button3,
                0, 0, "Correct Form", "Delete Form", "Cancel", ' label for the buttons...
                    Nothing, 0)

                ' The buttons carry custom labels, so No is "Delete Form" and Yes is "Correct
                ' Form". Any other result, Cancel included, keeps the record.
                If StringUtil.RetVar = MsgBoxResult.No Then

                    retVal = True
                    Me.Delete()
                    parentFrm.IsDeleted = True

                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then 'Correction requested, set correction checked, void unchecked

                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    retVal = False
                    parentFrm.IsDeleted = False
                    ' Once marked corrected, a later delete attempt on this record is refused by
                    ' the first check.
                    Me.chkIsCorrected.Checked = True

                    Me.ResetTaxDataForCorrection()

                    Dim cm As New CorrectMessage()
                    cm.ShowDialog(Me)

                Else
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    retVal = False
                    parentFrm.IsDeleted = False
                End If

            Else ' Form is not established/submitted - Confirm Delete.

                StringUtil.RetVar = MyMsg.XMsgBox(
                    BaseIrsFormVm.VoidRegularForm,
                    EnumUtil.GetEnumDescription(parentFrm.SelectedIrsForm),
                    MyMsg.FlagType.MB_YESNO + MyMsg.FlagType.MB_ICONQUESTION,
                    MyMsg.DefaultButton.Button2,
                    0, 0, "Cancel", "Delete Form", ' label for the buttons...
                    Nothing, Nothing, 0)

                ' Here No is the "Delete Form" button and Yes is "Cancel".
                If StringUtil.RetVar = MsgBoxResult.No Then
                    retVal = True
                    Me.Delete()
                    parentFrm.IsDeleted = True
                Else
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    retVal = False
                    parentFrm.IsDeleted = False
                End If
            End If
        End If

        Return retVal

    End Function


#End Region

#Region "15. Destructors (Finalize, Dispose)"
#End Region


End Class
