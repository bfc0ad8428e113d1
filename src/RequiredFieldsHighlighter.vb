' Keeps a shared registry of forms and their required-field controls, and paints those controls in
' a highlight color or restores their colors. RegisterForm stores each control's back color at
' registration time, and UnHighlightRequiredFields puts those saved colors back, so a form should
' be registered while its controls show their normal colors. Forms unregister themselves when
' closed through the FormClosed handler. HighlightRegisteredForms toggles every registered form at
' once and then raises PinkChanged.
Option Strict On
Option Explicit On

Public NotInheritable Class RequiredFieldsHighlighter
    ''' <summary>
    ''' Both dictionaries are keyed by the same form, and their arrays run in parallel: position i
    ''' of the color array is the back color that control i had when it was registered.
    ''' </summary>
    Private Shared _DataFormReqdFieldsMapDictionary As New Dictionary(Of Form, Control())
    Private Shared _OriginalBackColorsDictionary As New Dictionary(Of Form, Drawing.Color())
    Private Shared _HighlightColor As Drawing.Color = Drawing.Color.LightPink

    Public Delegate Sub PinkChangedEventHandler(PinkOn As Boolean)
    Public Shared Event PinkChanged As PinkChangedEventHandler

    Public Shared Sub SetHighLightColor(theColor As Drawing.Color)
        _HighlightColor = theColor
    End Sub
    ''' <summary>
    ''' A form that is already registered is ignored, so a changed control list needs
    ''' UpdateRegisteredForm. Registration also hooks FormClosed, so closing the form removes it
    ''' from both dictionaries.
    ''' </summary>
    Public Shared Sub RegisterForm(theForm As Form, ParamArray theControls() As Control)
        Dim dataform_required As Control = Nothing

        If theForm IsNot Nothing AndAlso theControls IsNot Nothing Then

            If Not _DataFormReqdFieldsMapDictionary.ContainsKey(theForm) Then
                _DataFormReqdFieldsMapDictionary.Add(theForm, theControls)
                AddHandler theForm.FormClosed, AddressOf HandleMemberClosed

                Dim originalColors(theControls.Length - 1) As Drawing.Color

                Dim i As Integer = 0
                For Each dataform_required In theControls
                    originalColors(i) = dataform_required.BackColor
                    i += 1
                Next dataform_required

                _OriginalBackColorsDictionary.Add(theForm, originalColors)
            End If
        End If
    End Sub
    Public Shared Sub UnregisterForm(theForm As Form)
        If theForm IsNot Nothing Then
            If _DataFormReqdFieldsMapDictionary.ContainsKey(theForm) Then


                ' Saved colors are restored before the entries are dropped, so an unregistered
                ' form is not left highlighted.
                UnHighlightRequiredFields(theForm)
                RemoveHandler theForm.FormClosed, AddressOf HandleMemberClosed
                _DataFormReqdFieldsMapDictionary.Remove(theForm)
                _OriginalBackColorsDictionary.Remove(theForm)
            End If

        End If
    End Sub
    Public Shared Sub UpdateRegisteredForm(theForm As Form, ParamArray theControls() As Control)
        ' Unhighlighting before re-registering means the colors captured again are the restored
        ' originals, not the highlight color.
        UnHighlightRequiredFields(theForm)
        UnregisterForm(theForm)
        RegisterForm(theForm, theControls)
    End Sub
    Public Shared Sub HighlightRegisteredForms(Highlight As Boolean)
        If Not _DataFormReqdFieldsMapDictionary Is Nothing Then
            For Each thePair In _DataFormReqdFieldsMapDictionary
                Dim theForm As Form = thePair.Key
                If Highlight Then
                    HighlightRequiredFields(theForm)
                Else
                    UnHighlightRequiredFields(theForm)
                End If
            Next
            ' Raised only after every form is processed; an exception skips it and reaches the caller.
            RaiseEvent PinkChanged(Highlight)
        End If
    End Sub
 
    Public Shared Sub HighlightRequiredFields(theForm As Form)
        If theForm IsNot Nothing Then
            If _DataFormReqdFieldsMapDictionary.ContainsKey(theForm) Then
                Dim controlArray As Control() = _DataFormReqdFieldsMapDictionary(theForm)
                Dim backgColorArray As Drawing.Color() = _OriginalBackColorsDictionary(theForm)
                Dim datactrl As Control

                For Each datactrl In controlArray
                    ' A control that throws when its color is set is skipped, and the remaining
                    ' controls are still painted.
                    Try
                        datactrl.BackColor = _HighlightColor
                    Catch ex As Exception
                        ' control not shown; ignore exception
                    End Try
                Next
            End If
        End If
    End Sub

    Public Shared Sub UnHighlightRequiredFields(theForm As Form)
        If theForm IsNot Nothing Then
            If _DataFormReqdFieldsMapDictionary.ContainsKey(theForm) Then
                Dim controlArray As Control() = _DataFormReqdFieldsMapDictionary(theForm)
                Dim backgColorArray As Drawing.Color() = _OriginalBackColorsDictionary(theForm)
                Dim datactrl As Control

                For Each datactrl In controlArray
                    Try
                        ' Array.IndexOf finds the control's position to pick its saved color. A
                        ' control listed twice matches its first position, whose saved color is
                        ' the same because both entries were read in the same registration loop.
                        datactrl.BackColor = backgColorArray(Array.IndexOf(controlArray, datactrl))
                    Catch ex As Exception
                    End Try
                Next


            End If
        End If
    End Sub

    ''' <summary>
    ''' Hooked by RegisterForm, so a closing form unregisters itself and its controls are no longer
    ''' held in the dictionaries.
    ''' </summary>
    Private Shared Sub HandleMemberClosed(sender As Object, e As FormClosedEventArgs)
        UnregisterForm(DirectCast(sender, Form))
    End Sub
End Class
