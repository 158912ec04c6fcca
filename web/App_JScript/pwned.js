/* Checks a password against the public list of breached passwords (Pwned Passwords range API):
   only the first five hex digits of the password's SHA-1 hash leave the browser. */

var PwnedPasswordsRangeUrl = 'https://api.pwnedpasswords.com/range/';

function checkPwnedPassword(password, callback) {
    // Calls callback(password, count) with the number of breaches the password appears in
    crypto.subtle.digest('SHA-1', new TextEncoder().encode(password)).then(function (buffer) {
        var hash = Array.prototype.map.call(new Uint8Array(buffer), function (b) {
            return ('0' + b.toString(16)).slice(-2);
        }).join('').toUpperCase();
        return fetch(PwnedPasswordsRangeUrl + hash.substr(0, 5)).then(function (response) {
            return response.text();
        }).then(function (text) {
            var count = 0;
            text.split('\n').forEach(function (line) {
                var parts = line.trim().split(':');
                if (parts[0] == hash.substr(5)) count = parseInt(parts[1], 10);
            });
            callback(password, count);
        });
    });
}
