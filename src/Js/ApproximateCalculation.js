// Page script of IP Approximate Calculation: reaches the page's hidden buttons, prints and
// exports. Plain JavaScript; the handlers sit on the document, so rows that an async postback
// brings answer as the first ones do, and endRequest brings the rest of the page up to date.
(function () {
    function $(id) { return document.getElementById(id); }
    function click(id) { if ($(id)) $(id).click(); }
    var searchBoxes = ['txtPatientID', 'txtPatientName', 'txtNursing', 'txtdoctor', 'txtDateFrom', 'txtFrom'];

    // A head cell of an approximate row selects the row's patient and presses that head's button.
    function selectRow(cell) {
        var row = cell.parentNode;
        function field(name) { return row.querySelector('input[name$="$' + name + '"]').value; }
        $('hidPtNo').value = field('hdPatientNo');
        $('hfIpNo').value = field('hidIpno');
        $('hidSelPtctype').value = field('hidPtctype');
        $('hidPackageStatus').value = field('hidPkcStatus');
        click(cell.getAttribute('data-button'));
    }

    function amount(id) { return parseFloat($(id).value) || 0; }

    function printPage(title, body) {
        var win = window.open('', '_blank');
        win.document.write('<html><head><title>' + title + '</title></head><body><h3>' + title + '</h3>' + body + '</body></html>');
        win.document.close();
        win.print();
    }

    // The patient's head totals, from the hidden fields that Load filled.
    function printSummary() {
        var heads = [['Room Rent', 'hftotRoomRent'], ['Service', 'hfserviceamt'], ['Visit', 'hfvsitAmt'],
            ['Surgery', 'hfsurgerybill'], ['Pharmacy', 'hfpharmacybill'], ['Lab', 'hfgeneralbill']];
        var total = 0, rows = '';
        heads.forEach(function (head) {
            total += amount(head[1]);
            rows += '<tr><td>' + head[0] + '</td><td align="right">' + $(head[1]).value + '</td></tr>';
        });
        var decimals = parseInt($('hiddecimalcount').value, 10);
        rows += '<tr><th>Total</th><th align="right">' + total.toFixed(decimals) + '</th></tr>' +
            '<tr><td>Advance</td><td align="right">' + $('hfAdvanceamt').value + '</td></tr>';
        printPage('Approximate Bill ' + $('hidPtNo').value, '<table border="1" cellpadding="4">' + rows + '</table>');
    }

    function exportExcel() {
        var grid = $('grddummyapproximate').cloneNode(true);
        grid.removeAttribute('style');
        var link = document.createElement('a');
        link.href = URL.createObjectURL(new Blob(['<html><body>' + grid.outerHTML + '</body></html>'], { type: 'application/vnd.ms-excel' }));
        link.download = 'ApproximateCalculation.xls';
        document.body.appendChild(link);
        link.click();
        document.body.removeChild(link);
    }

    // State that each response renders afresh: the date boxes, the print and export buttons, and
    // room below the page for the fixed footer of approximate mode, so that its end scrolls clear
    // of it. No date picker is shipped, so the date boxes take the date typed as DD/MM/YYYY.
    function refresh() {
        ['txtDateFrom', 'txtFrom'].forEach(function (id) { if ($(id)) $(id).readOnly = false; });
        if ($('chkFrom')) $('txtDateFrom').disabled = !$('chkFrom').checked;
        $('divPrintPreview').style.display = $('trSum') ? 'block' : 'none';
        var grid = $('grddummyapproximate');
        $('btnExportExcel').style.display = grid && grid.rows.length > 1 ? 'inline-block' : 'none';
        document.body.style.paddingBottom = $('divFooterTools1').offsetHeight + 'px';
    }

    document.addEventListener('click', function (e) {
        var cell = e.target.closest('#tblApproximate td[data-button]');
        if (cell) selectRow(cell);
        else if (e.target.closest('#btnDialogClose')) click('btnClose');
        else if (e.target.closest('#btnSummary')) printSummary();
        else if (e.target.closest('#btnDetail')) printPage('Bill Details ' + $('hidPtNo').value, $('dvdBillSearch').innerHTML);
        else if (e.target.id === 'btnExportExcel') exportExcel();
    });
    document.addEventListener('keydown', function (e) {
        if (e.key === 'Enter' && searchBoxes.indexOf(e.target.id) >= 0) {
            e.preventDefault();
            click('btSearch');
        }
    });
    document.addEventListener('change', function (e) {
        if (e.target.id === 'txtNursing' || e.target.id === 'txtdoctor') click('btSearch');
        else if (e.target.id === 'chkFrom') refresh();
        else if (e.target.id === 'chkAdvance') __doPostBack('chkAdvance', '');
    });
    window.addEventListener('load', function () {
        refresh();
        Sys.WebForms.PageRequestManager.getInstance().add_endRequest(refresh);
    });
    window.addEventListener('resize', refresh);
})();
