// Stand-in for the Telerik control suite (client side of Telerik.Web.UI), which no registry here serves.
// Written inline by RadScriptManager. Gives the page $find(id): the client object of the stand-in control
// whose element has that id (elements marked data-rad="kind"), or null.
(function () {
    if (window.$find && window.$find.standIn) return;
    var objects = {}, kinds = {}, posting = false;

    function data(el, name) { return el.getAttribute('data-' + name) || ''; }
    function call(name, sender, args) { if (name && typeof window[name] === 'function') window[name](sender, args); }
    function children(el, test) {
        var list = [];
        for (var c = el.firstElementChild; c; c = c.nextElementSibling) if (test(c)) list.push(c);
        return list;
    }
    function hiddenState(el) { return children(el, function (c) { return c.type === 'hidden'; })[0]; }

    /* Posts the form back to the control named uid (first post of a turn wins). */
    function post(uid, argument) {
        if (posting) return;
        posting = true;
        setTimeout(function () { posting = false; }, 0);
        if (typeof window.__doPostBack === 'function') { window.__doPostBack(uid, argument); return; }
        var form = document.forms[0];
        function field(name, value) {
            var input = form.elements[name];
            if (!input) { input = document.createElement('input'); input.type = 'hidden'; input.name = name; form.appendChild(input); }
            input.value = value;
        }
        field('__EVENTTARGET', uid);
        field('__EVENTARGUMENT', argument);
        form.submit();
    }

    window.$find = function (id) {
        if (objects[id]) return objects[id];
        var el = document.getElementById(id);
        if (!el || !data(el, 'rad')) return null;
        var o = {};
        objects[id] = o;
        if (kinds[data(el, 'rad')]) kinds[data(el, 'rad')](el, o);
        return o;
    };
    window.$find.standIn = true;

    kinds.ajaxmanager = function (el, o) {
        o.ajaxRequest = function (argument) { post(data(el, 'uid'), argument == null ? '' : String(argument)); };
    };

    kinds.combobox = function (el, o) {
        if (data(el, 'autopostback')) el.addEventListener('change', function () { post(data(el, 'uid'), ''); });
    };

    kinds.tabstrip = function (el, o) {
        var tabs = el.getElementsByTagName('li'), state = hiddenState(el);
        o.set_selectedIndex = function (index) {
            for (var i = 0; i < tabs.length; i++) tabs[i].className = i === index ? 'rad-tab rad-tab-selected' : 'rad-tab';
            state.value = index;
            var multiPage = $find(data(el, 'multipage'));
            if (multiPage) multiPage.set_selectedIndex(index);
        };
        Array.prototype.forEach.call(tabs, function (tab, i) {
            tab.addEventListener('click', function () { o.set_selectedIndex(i); });
        });
    };

    kinds.multipage = function (el, o) {
        var state = hiddenState(el);
        o.set_selectedIndex = function (index) {
            children(el, function (c) { return data(c, 'rad') === 'pageview'; }).forEach(function (view, i) {
                view.style.display = i === index ? '' : 'none';
            });
            state.value = index;
        };
    };

    kinds.button = function (el, o) {
        el.addEventListener('click', function () {
            call(data(el, 'onclientclicked'), o, {});
            if (data(el, 'autopostback')) post(data(el, 'uid'), '');
        });
    };

    kinds.upload = function (el, o) {
        var max = parseInt(data(el, 'max'), 10) || 0, exts = data(el, 'ext') ? data(el, 'ext').split(',') : [];
        var template = el.querySelector('.rad-upload-row').outerHTML;
        function rows() { return el.querySelectorAll('.rad-upload-row'); }
        function fileArgs(name, message) {
            return { get_fileName: function () { return name; }, get_message: function () { return message || ''; } };
        }
        function addEmptyRow() {
            var all = rows(), last = all[all.length - 1];
            if (last.querySelector('input[type=file]').value && (max === 0 || all.length < max)) {
                last.insertAdjacentHTML('afterend', template);
                wire(last.nextElementSibling);
            }
        }
        function clear(row) {
            row.querySelector('input[type=file]').value = '';
            row.querySelector('.rad-upload-name').textContent = '';
            row.querySelector('.rad-upload-remove').style.display = 'none';
            if (rows().length > 1) row.parentNode.removeChild(row);
            addEmptyRow();
        }
        function wire(row) {
            var input = row.querySelector('input[type=file]');
            row.querySelector('.rad-upload-select').addEventListener('click', function () { input.click(); });
            input.addEventListener('change', function () {
                var name = input.value.split(/[\\\/]/).pop();
                if (!name) return;
                call(data(el, 'onselected'), o, fileArgs(name));
                var dot = name.lastIndexOf('.'), ext = dot < 0 ? '' : name.substring(dot + 1).toLowerCase();
                if (exts.length && exts.indexOf(ext) < 0) {
                    input.value = '';
                    call(data(el, 'onfailed'), o, fileArgs(name, 'The file extension is not allowed.'));
                    return;
                }
                row.querySelector('.rad-upload-name').textContent = name;
                row.querySelector('.rad-upload-remove').style.display = '';
                addEmptyRow();
                call(data(el, 'onuploaded'), o, fileArgs(name));
            });
            row.querySelector('.rad-upload-remove').addEventListener('click', function () {
                var name = input.value.split(/[\\\/]/).pop();
                clear(row);
                call(data(el, 'onremoved'), o, fileArgs(name));
            });
        }
        wire(rows()[0]);
    };

    kinds.imagegallery = function (el, o) {
        var thumbs = el.getElementsByTagName('img');
        o.get_items = function () {
            return Array.prototype.map.call(thumbs, function (img) {
                return { get_name: function () { return data(img, 'name'); } };
            });
        };
        o.set_currentItemIndex = function (index) {
            for (var i = 0; i < thumbs.length; i++) thumbs[i].className = i === index ? 'rad-thumb rad-thumb-selected' : 'rad-thumb';
        };
        Array.prototype.forEach.call(thumbs, function (img, i) {
            img.addEventListener('click', function () {
                call(data(el, 'onnavigating'), o, { get_itemIndex: function () { return i; } });
                o.set_currentItemIndex(i);
            });
        });
    };

    var style = document.createElement('style');
    style.textContent =
        '.rad-tabs{list-style:none;margin:0;padding:0;border-bottom:1px solid #999}' +
        '.rad-tab{display:inline-block;padding:5px 12px;margin-right:2px;border:1px solid #999;border-bottom:0;cursor:pointer;background:#eee}' +
        '.rad-tab-selected{background:#fff;font-weight:bold}' +
        '.rad-upload-name{margin:0 6px}' +
        '.rad-thumb{height:90px;margin:4px;border:3px solid transparent;cursor:pointer}.rad-thumb-selected{border-color:#25a0da}';
    (document.head || document.documentElement).appendChild(style);

    function init() {
        Array.prototype.forEach.call(document.querySelectorAll('[data-rad]'), function (el) { if (el.id) $find(el.id); });
        if (typeof window.pageLoad === 'function') window.pageLoad();
    }
    if (document.readyState === 'loading') document.addEventListener('DOMContentLoaded', init); else init();
})();
