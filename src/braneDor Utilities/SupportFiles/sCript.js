// Run, called by braneDor once this script is added to a YouTube watch page, puts a yellow DOWNLOAD
// drop-down next to the page's like button. It lists the video's streams by quality and type;
// choosing one opens that stream, so the browser asks where to save the file.
function Run() {
    var old = document.getElementById("braneDorDownload");
    if (old) old.parentNode.removeChild(old);

    var box = document.createElement("select");
    box.id = "braneDorDownload";
    box.style.backgroundColor = "yellow";
    box.style.fontWeight = "bold";
    box.options.add(new Option("DOWNLOAD", ""));

    var map = "";
    if (window.ytplayer && ytplayer.config && ytplayer.config.args && ytplayer.config.args.url_encoded_fmt_stream_map) {
        map = ytplayer.config.args.url_encoded_fmt_stream_map;
    } else {
        var m = /"url_encoded_fmt_stream_map"\s*:\s*"([^"]*)"/.exec(document.documentElement.innerHTML);
        if (m) map = m[1].replace(/\\u0026/g, "&").replace(/\\\//g, "/");
    }
    var title = encodeURIComponent(document.title.replace(" - YouTube", ""));
    var streams = map == "" ? [] : map.split(",");
    for (var i = 0; i < streams.length; i++) {
        var f = {}, pairs = streams[i].split("&");
        for (var j = 0; j < pairs.length; j++) {
            var kv = pairs[j].split("=");
            f[kv[0]] = decodeURIComponent((kv[1] || "").replace(/\+/g, " "));
        }
        // A stream whose signature is enciphered ("s") cannot be opened as it is.
        if (!f.url || f.s) continue;
        var url = f.url + (f.sig ? "&signature=" + f.sig : "") + "&title=" + title;
        var type = (f.type || "").split(";")[0].replace("video/", "").toUpperCase();
        box.options.add(new Option((f.quality || "") + " " + type, url));
    }
    if (box.options.length == 1) box.options.add(new Option("This video cannot be downloaded", ""));
    box.onchange = function () {
        if (this.value != "") window.location.href = this.value;
    };

    var like = document.getElementById("watch-like");
    if (!like) {
        var buttons = document.getElementsByTagName("button");
        for (var b = 0; b < buttons.length; b++) {
            var name = buttons[b].id + " " + buttons[b].className + " " + (buttons[b].getAttribute("title") || "");
            if (/like/i.test(name) && !/dislike/i.test(name)) { like = buttons[b]; break; }
        }
    }
    if (like) {
        like.parentNode.insertBefore(box, like.nextSibling);
    } else {
        document.body.insertBefore(box, document.body.firstChild);
    }
}
