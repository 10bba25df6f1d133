// Bill date range of the insurance pages: jQuery UI date pickers on the From (FDATE) and To
// (TDATE) inputs, in the pages' "dd MMM yyyy" format; an empty input gets the given date.
function BindDocumentReady_Date_FromTo(date) {
    $('.FDATE, .TDATE').each(function () {
        if (!this.value) this.value = date;
    }).datepicker({ dateFormat: 'dd M yy', changeMonth: true, changeYear: true });
}
