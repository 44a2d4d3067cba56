<script type="text/javascript">
    /*
        The Preferences page's own client functions. The server writes this
        block in three parts, putting the AuthenticationOption combo's client
        ID and then the Mobile Access PIN length (from the session) between
        them, each inside a string literal below.
    */

    // RadMenu1's OnClientItemClicking on an ignored URL's row menu. Delete
    // asks first; when confirmed, the item's value becomes the row's SettingID
    // and URL joined by the separator RadMenu1_ItemClick splits on.
    function onGridMenuClicked1(sender, args) {
        var item = args.get_item();
        if (item.get_text() != 'Delete') {
            return;
        }
        if (confirm('Are you sure you want to delete this ignored URL?')) {
            var row = sender.get_element().closest('tr[data-settingid]');
            item.set_value(row.getAttribute('data-settingid') + '¿' + row.getAttribute('data-url'));
        } else {
            args.set_cancel(true);
        }
    }

    // Save and Save & Close both run 'return checkPageValid()'; false stops the
    // postback. The page's validators first (the summary shows a message
    // box), then the PIN rules that the inserted values serve.
    function checkPageValid() {
        if (typeof Page_ClientValidate == 'function' && !Page_ClientValidate()) {
            return false;
        }
        var message = '';
        var option = document.getElementById('');
        // As ValidateScrambleDetails does, except for "Forms and ..." options.
        if (option && (option.value == '4' || option.value == '7') &&
            option.options[option.selectedIndex].text.indexOf('Forms and') != 0) {
            var pad = document.getElementById('ScramblePadPin').value;
            var min = document.getElementById('ScramblePadMinPinLength').innerHTML.replace(/\D/g, '');
            if (!/^-?[0-9]+$/.test(pad)) {
                message = 'Please enter a valid number for the ScramblePad Pin Number.\n';
            }
            if (pad.length < min) {
                message = 'Please ensure the ScramblePad Pin Number is of the required length.\n';
            }
        }
        var length = parseInt('', 10);
        // A Mobile Access PIN, if given, has at least that many digits.
        var pin = document.getElementById('MobileAccessPin');
        if (pin && !pin.disabled && pin.value != '' &&
            pin.value.replace(/\D/g, '').length < length) {
            message += 'The Mobile Access Pin Number needs at least ' + length + ' digits.\n';
        }
        if (message != '') {
            alert(message);
            return false;
        }
        return true;
    }

    // SavePreferences' startup script: 'True' goes to the site's root /,
    // 'False' loads the page afresh with a GET.
    function PreferencesSaved(redirect) {
        alert('Your preferences have been saved.');
        if (redirect == 'True') {
            window.location.href = '/';
        } else {
            window.location.href = window.location.pathname + window.location.search;
        }
    }
</script>