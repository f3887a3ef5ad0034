// Helpers that the application's pages share.

// Shows a message to the user.
function alertMessage(message) {
    alert(message);
}

// Key press handler of a date box: lets only digits and '/' through.
function numSlashOnly() {
    var key = event.which || event.keyCode;
    if ((key < 48 || key > 57) && key != 47) {
        event.preventDefault();
    }
}
