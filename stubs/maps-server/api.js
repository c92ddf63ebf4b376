// Stand-in for the Maps JavaScript API v2, served by stubs/maps-server: only the members that the
// page templates call. A map lays out the tiles that cover its div as absolutely placed <img>
// elements, in Web Mercator, and then fires "tilesloaded".
var GBASE = "BASEBASE";

function GLatLng(lat, lng) { this.y = lat; this.x = lng; }
GLatLng.prototype.lat = function () { return this.y; };
GLatLng.prototype.lng = function () { return this.x; };

function GPoint(x, y) { this.x = x; this.y = y; }

function GMercatorProjection() { }
GMercatorProjection.prototype.fromLatLngToPixel = function (ll, z) {
    var n = 256 * Math.pow(2, z), s = Math.sin(ll.lat() * Math.PI / 180);
    return new GPoint((ll.lng() + 180) / 360 * n, (0.5 - Math.log((1 + s) / (1 - s)) / (4 * Math.PI)) * n);
};
GMercatorProjection.prototype.fromPixelToLatLng = function (p, z) {
    var n = 256 * Math.pow(2, z);
    return new GLatLng(360 / Math.PI * Math.atan(Math.exp((0.5 - p.y / n) * 2 * Math.PI)) - 90, p.x / n * 360 - 180);
};
var G_PROJECTION = new GMercatorProjection();

function GMapType(t) { this.t = t; }
GMapType.prototype.getProjection = function () { return G_PROJECTION; };
var G_NORMAL_MAP = new GMapType("m"), G_SATELLITE_MAP = new GMapType("k"), G_HYBRID_MAP = new GMapType("h");

var GEvent = {
    addListener: function (o, name, f) { (o.listeners[name] = o.listeners[name] || []).push(f); },
    trigger: function (o, name) { var f = o.listeners[name] || []; for (var i = 0; i < f.length; i++) f[i](); }
};

function GMarker(ll) { this.ll = ll; }
GMarker.prototype.getLatLng = function () { return this.ll; };
GMarker.prototype.setLatLng = function (ll) { this.ll = ll; if (this.map) this.map.draw(); };

function GMap2(div) {
    var style = div.getAttribute("style");
    this.div = div;
    this.w = parseInt(/width:\s*(\d+)px/.exec(style)[1]);
    this.h = parseInt(/height:\s*(\d+)px/.exec(style)[1]);
    this.listeners = {};
    this.overlays = [];
    this.type = G_NORMAL_MAP;
}
GMap2.prototype.setCenter = function (ll, z, type) {
    this.ll = ll;
    this.z = z;
    if (type) this.type = type;
    this.draw();
    GEvent.trigger(this, "tilesloaded");
};
GMap2.prototype.getCenter = function () { return this.ll; };
GMap2.prototype.getZoom = function () { return this.z; };
GMap2.prototype.addOverlay = function (marker) { marker.map = this; this.overlays.push(marker); this.draw(); };
GMap2.prototype.draw = function () {
    var c = G_PROJECTION.fromLatLngToPixel(this.ll, this.z), x0 = c.x - this.w / 2, y0 = c.y - this.h / 2;
    var n = Math.pow(2, this.z), html = "";
    for (var y = Math.floor(y0 / 256); y * 256 < y0 + this.h; y++)
        for (var x = Math.floor(x0 / 256); x * 256 < x0 + this.w; x++)
            if (y >= 0 && y < n)
                html += GImg("/tile?t=" + this.type.t + "&amp;z=" + this.z + "&amp;x=" + ((x % n) + n) % n + "&amp;y=" + y, x * 256 - x0, y * 256 - y0);
    for (var i = 0; i < this.overlays.length; i++) {
        var p = G_PROJECTION.fromLatLngToPixel(this.overlays[i].ll, this.z);
        html += GImg("/marker", p.x - x0 - 10, p.y - y0 - 20);
    }
    this.div.innerHTML = html;
};

function GImg(path, left, top) {
    return '<img src="' + GBASE + path + '" style="position:absolute;left:' + Math.round(left) + 'px;top:' + Math.round(top) + 'px">';
}
