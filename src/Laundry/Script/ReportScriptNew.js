// The report criteria form's script: select all in the grids, the report request, Preview and
// the schedule dialog.
// MinDate, MaxDate and ReportServer come from the page; the report is the page's own ?Report=.

// The header check boxes of grdList and grdList1: check or clear every row of their grid.
function CheckAll(checked) {
    checkGrid('grdList', checked);
}

function CheckAll1(checked) {
    checkGrid('grdList1', checked);
}

function checkGrid(gridId, checked) {
    var boxes = document.querySelectorAll('#' + gridId + ' input[type=checkbox]');
    for (var i = 0; i < boxes.length; i++) {
        boxes[i].checked = checked;
    }
}

// The values (each row's hidden input) of a grid's checked rows, comma separated.
function checkedValues(gridId) {
    var values = [], rows = document.querySelectorAll('#' + gridId + ' tr');
    for (var i = 1; i < rows.length; i++) {
        var inputs = rows[i].getElementsByTagName('input');
        if (inputs[0].checked) {
            values.push(inputs[inputs.length - 1].value);
        }
    }
    return values.join(',');
}

function valueOf(id) {
    return document.getElementById(id).value;
}

function isShown(id) {
    return document.getElementById(id).style.display != 'none';
}

// The report request: the report server's address with the report and each criterion that the
// page shows, under the name in its hidden field; null when the dates are not valid.
function reportRequest() {
    var hasDates = isShown('divdate');
    if (hasDates && !validate()) {
        return null;
    }
    var url = new URL(ReportServer, location.href), query = url.searchParams;
    query.append('Report', new URLSearchParams(location.search).get('Report'));
    if (hasDates) {
        query.append('FromDate', valueOf('txtfrm'));
        query.append('ToDate', valueOf('txtto'));
    }
    var pending = document.getElementById('chkPending');
    if (pending) {
        query.append('PendingOnly', pending.checked);
    }
    var criteria = {
        hidComboname1: valueOf('ddlTbl1'), hidTextBox: valueOf(isShown('divCombo1') ? 'txtValue' : 'txtValueHide'),
        hidComboname2: valueOf('ddlTbl2'), hidTextBox1: valueOf('txtValue1'),
        hidgridname: checkedValues('grdList'), hidgridname2: checkedValues('grdList1')
    };
    for (var field in criteria) {
        if (valueOf(field) != '') {
            query.append(valueOf(field), criteria[field]);
        }
    }
    return url.href;
}

function Preview() {
    var request = reportRequest();
    if (request) {
        window.open(request);
    }
}

// The schedule dialog: opened with the request that Preview would open, hidden by Cancel.
function ShowSchedule(show) {
    if (show) {
        var request = reportRequest();
        if (!request) {
            return;
        }
        document.getElementById('txtRequestUrl').value = request;
    }
    document.getElementById('divSchedule').style.display = show ? 'block' : 'none';
}

// The schedule time box shows "HH:MM" until the user types a time.
function FocusText(box) {
    if (box.value == 'HH:MM') {
        box.value = '';
    }
}

function BlurText(box) {
    if (box.value == '') {
        box.value = 'HH:MM';
    }
}

// Save needs a 24-hour time (HH:MM) and a Mail To address.
function schduleValidation() {
    if (!/^([01][0-9]|2[0-3]):[0-5][0-9]$/.test(valueOf('txtScheduleTime'))) {
        alertMessage('Enter the Schedule Time as HH:MM, from 00:00 to 23:59');
        return false;
    }
    if (valueOf('txtMailTo').trim() == '') {
        alertMessage('Enter Mail To');
        return false;
    }
    return true;
}
