Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Makes the whitespace literal that __BuildControlouterPageContainer appends directly before
    ''' the Notes_Visible checkbox. Every call returns a fresh LiteralControl, so each place it
    ''' appears in the tree needs its own call.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As LiteralControl
        ' The text is a CRLF plus eight spaces. It only reproduces line breaks and indentation in
        ' the emitted HTML, so changing it alters layout whitespace but no data.
        Dim literal As New LiteralControl(vbCrLf & "        ")
        ' The trace array has five slots, indices 0 to 4: the control, Nothing, two integers and a
        ' Boolean. The literals in this class put True in the last slot, while the text boxes and
        ' the checkbox put False.
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 168698
        traceData(3) = 10
        traceData(4) = True
        ' The record is handed to __PageInspector_SetTraceData before the control is returned, so
        ' it is recorded before the caller adds the control to the outer container.
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Creates the Notes_Visible checkbox, binds it to the page field, hides it and returns it. The
    ''' outer container appends it after the ExpiryDate_Visible checkbox and its separator. No
    ''' Checked value is set here, so it starts unchecked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlNotes_Visible() As CheckBox
        Dim checkBox As New CheckBox()
        ' The page field is set before the control is configured, so any code that later reads
        ' Notes_Visible gets this exact instance rather than Nothing.
        Notes_Visible = checkBox
        ' ApplyStyleSheetSkin runs before the ID and Visible assignments, so those explicit values
        ' override anything the page's style sheet theme sets for a CheckBox.
        checkBox.ApplyStyleSheetSkin(Me)
        ' The ID is the name used for lookups such as FindControl, so renaming it here breaks any
        ' code that searches for "Notes_Visible".
        checkBox.ID = "Notes_Visible"
        ' Visible False keeps the checkbox out of the rendered HTML but leaves it in the control
        ' tree. Server code can still read and set it, but the browser never shows or posts it.
        checkBox.Visible = False
        Dim traceData(4) As Object
        traceData(0) = checkBox
        traceData(1) = Nothing
        traceData(2) = 168708
        traceData(3) = 66
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return checkBox
    End Function

    ''' <summary>
    ''' Separator between Notes_Visible and GenericField1_Label. Its text matches the other
    ''' separators; only the integers in its trace record differ.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 168774
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds GenericField1_Label, the first of the hidden text boxes GenericField1_Label to
    ''' GenericField10_Label. Each starts with Text equal to its ID minus the "_Label" suffix; for
    ''' example, ID "GenericField1_Label" gives Text "GenericField1".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1_Label() As TextBox
        Dim textBox As New TextBox()
        ' Storing the instance in GenericField1_Label before configuration gives the rest of the
        ' page a reference to the same object that the container will own.
        GenericField1_Label = textBox
        ' The skin comes first so the hiding and the caption below take precedence over any
        ' TextBox skin in the theme.
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField1_Label"
        ' This hides the box on the server side only. It is not rendered, so its caption reaches
        ' server code alone and is never written into the page as an input value.
        textBox.Visible = False
        ' Text is assigned after the skin, so the box starts every request holding "GenericField1"
        ' whatever the theme says.
        textBox.Text = "GenericField1"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 168784
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator between GenericField1_Label and GenericField2_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control691() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 168888
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField2_Label follows the same steps as GenericField1_Label: field bound first, skin
    ''' applied, hidden, and starting Text "GenericField2".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField2_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField2_Label"
        textBox.Visible = False
        textBox.Text = "GenericField2"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 168898
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator placed before GenericField3_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control692() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169002
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField3_Label is hidden, with the initial caption "GenericField3". The field is
    ''' assigned before the skin is applied, so the page reference exists even while the control is
    ''' still being configured.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField3_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField3_Label"
        textBox.Visible = False
        textBox.Text = "GenericField3"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169012
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField4_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control693() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169116
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField4_Label is hidden, with the initial caption "GenericField4". The caption is
    ''' assigned after the skin, so the theme cannot replace it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField4_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4_Label"
        textBox.Visible = False
        textBox.Text = "GenericField4"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169126
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField5_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control694() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169230
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField5_Label is hidden, with the initial caption "GenericField5", and is appended to
    ''' the container between two separators.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField5_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5_Label"
        textBox.Visible = False
        textBox.Text = "GenericField5"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169240
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField6_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control695() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169344
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField6_Label is hidden, with the initial caption "GenericField6".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField6_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField6_Label"
        textBox.Visible = False
        textBox.Text = "GenericField6"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169354
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField7_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control696() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169458
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField7_Label is hidden, with the initial caption "GenericField7".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField7_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField7_Label"
        textBox.Visible = False
        textBox.Text = "GenericField7"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169468
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField8_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control697() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169572
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField8_Label is hidden, with the initial caption "GenericField8".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField8_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField8_Label"
        textBox.Visible = False
        textBox.Text = "GenericField8"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169582
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField9_Label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control698() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169686
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField9_Label is hidden, with the initial caption "GenericField9".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField9_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField9_Label"
        textBox.Visible = False
        textBox.Text = "GenericField9"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169696
        traceData(3) = 104
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField10_Label, the last of the label boxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control699() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169800
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField10_Label ends the label run. It is hidden and starts with the caption
    ''' "GenericField10", following the same skin-then-override order as the others.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10_Label() As TextBox
        Dim textBox As New TextBox()
        GenericField10_Label = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField10_Label"
        textBox.Visible = False
        textBox.Text = "GenericField10"
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169810
        traceData(3) = 106
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator between the last label box and GenericField1FieldType. It marks the switch from
    ''' caption boxes to field-type boxes in the container's child list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control700() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 169916
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' Builds GenericField1FieldType, the first of the hidden boxes GenericField1FieldType to
    ''' GenericField10FieldType. Unlike the label boxes, these start with no text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField1FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField1FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField1FieldType"
        textBox.Visible = False
        ' The explicit empty string means GenericField1FieldType.Text reads as "" until server
        ' code assigns a value; nothing in this method supplies a type.
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 169926
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField2FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control701() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170020
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField2FieldType is hidden, not rendered, and starts as an empty string.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField2FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField2FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField2FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170030
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField3FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control702() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170124
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField3FieldType is hidden and starts empty, built with the same
    ''' field-then-skin-then-properties order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField3FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField3FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField3FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170134
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField4FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control703() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170228
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField4FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField4FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField4FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField4FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170238
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField5FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control704() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170332
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField5FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField5FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField5FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField5FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170342
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField6FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control705() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170436
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField6FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField6FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField6FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField6FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170446
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField7FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control706() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170540
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField7FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField7FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField7FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField7FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170550
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField8FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control707() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170644
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField8FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField8FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField8FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField8FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170654
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField9FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control708() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170748
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField9FieldType is hidden and starts empty.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField9FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField9FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField9FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170758
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding GenericField10FieldType.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control709() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170852
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' GenericField10FieldType closes the field-type run. Like the rest, it is kept out of the HTML
    ''' and its Text starts as "".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGenericField10FieldType() As TextBox
        Dim textBox As New TextBox()
        GenericField10FieldType = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "GenericField10FieldType"
        textBox.Visible = False
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170862
        traceData(3) = 95
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator between GenericField10FieldType and PasswordAuditingFilter.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control710() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 170957
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' PasswordAuditingFilter is a hidden, empty text box built like the field-type boxes. It
    ''' renders nothing, so its value exists only on the server.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlPasswordAuditingFilter() As TextBox
        Dim textBox As New TextBox()
        PasswordAuditingFilter = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "PasswordAuditingFilter"
        textBox.Visible = False
        ' Starts as an empty string, so code that reads it before setting it gets "" rather than
        ' Nothing.
        textBox.Text = ""
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 170967
        traceData(3) = 94
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding TheValue.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control711() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171061
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' TheValue differs from every box above. It is not marked invisible and no Text is set, so it
    ''' is rendered as an input and hidden only by inline CSS.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTheValue() As TextBox
        Dim textBox As New TextBox()
        TheValue = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "TheValue"
        ' The display: none style hides the rendered input in the browser but keeps it in the
        ' form. Client script can read or write it, and its value is posted back. Setting Visible
        ' False instead would drop it from both the HTML and the postback.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 171071
        traceData(3) = 79
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    ''' <summary>
    ''' Separator preceding ObjectID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control712() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 171150
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    ''' <summary>
    ''' ObjectID is built the same way as TheValue: rendered, hidden by CSS, and with no initial
    ''' text. The container appends ObjectValue after it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlObjectID() As TextBox
        Dim textBox As New TextBox()
        ObjectID = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ObjectID"
        ' Hiding it through the style attribute rather than Visible keeps ObjectID in the posted
        ' form data, which is what separates this box and TheValue from the server-only boxes
        ' earlier in the class.
        DirectCast(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData(4) As Object
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 171160
        traceData(3) = 79
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function
End Class
End Namespace
