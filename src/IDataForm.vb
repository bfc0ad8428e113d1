' Defines the contract for data-entry forms: lifecycle and data-change events, a form mode, a
' dirty flag, an ID, the current data object and a hatch color, plus operations to show, close,
' display, fetch, validate, save and delete data. Most operations come in two overloads, one
' without arguments and one taking an explicit caller, data object, mode or parameters.
Option Strict On
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Public Interface IDataForm

    Event DataFormShown(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' DataFormClosing carries FormClosingEventArgs, whose Cancel property lets a handler stop the
    ''' close before DataFormClosed is raised.
    ''' </summary>
    Event DataFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
    Event DataFormClosed(ByVal sender As Object, ByVal e As System.EventArgs)
    Event DataObjectChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Property Mode() As DATA_FORM_MODE
    ReadOnly Property ID() As String
    ReadOnly Property CurrDataObject() As Object
    Property HatchColor() As System.Drawing.Color
    Property IsDirty() As Boolean

    Sub ShowForm(ByVal caller As Object)
    Sub ShowForm(ByVal caller As Object, ByVal mode As DATA_FORM_MODE)
    Sub CloseForm()
    Sub CloseForm(ByVal caller As Object)
    Sub DisplayData()
    Sub DisplayData(ByVal data As Object)
    Sub DisplayData(ByVal data As Object, ByVal mode As DATA_FORM_MODE)
    Sub SetFormMode()
    Sub SetFormMode(ByVal mode As DATA_FORM_MODE)
    Sub DisplayStatus(ByVal msg As String)
    Sub ClearForm()
    Sub ClearDirtyFlag()
    Sub SetDirtyFlag()
    Sub GetData()
    Sub GetData(ByVal parms As Object)
    Function SaveData() As Boolean
    Function SaveData(ByVal data As Object) As Boolean
    Function ValidateData() As Boolean
    Function ValidateData(ByVal data As Object) As Boolean
    Function DeleteData() As Boolean
    Function DeleteData(ByVal data As Object) As Boolean

End Interface
