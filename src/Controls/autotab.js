// Moves the cursor on to the next box once a box is full. The page calls TabNext(field, 'down', length)
// on key down and TabNext(field, 'up', length, nextField) on key up: a key that changed the box and
// left it holding length characters moves the cursor to nextField.
var autoTabValue;

function TabNext(field, action, length, nextField) {
    if (action == 'down') {
        autoTabValue = field.value;
    } else if (field.value != autoTabValue && field.value.length >= length && nextField) {
        nextField.focus();
    }
}
