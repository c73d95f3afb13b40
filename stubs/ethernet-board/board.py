#!/usr/bin/env python3
"""Stand-in for a relay board's Ethernet interface, for NorsaDex's YMTCPData (behind IPvalidate,
UserLogin and YM_MSGBOX). It listens on 127.0.0.1, keeps its IP settings, three user slots, write
protection and message, and answers from them.

    python3 board.py [port]        (5025 if none is given)

The wire format is YMTCPData's: one request line "COMMAND|field|...", answered with lines
"KEY|..." before the board closes the connection. "DIP2|1" and "DIP2|0" switch the write
protection on and off, as the board's DIP switch 2 does by hand.
"""
import socketserver
import sys

settings = ["192.168.0.100", "255.255.255.0", "192.168.0.1", "5025"]
identity = ["SB-0001", "02:00:00:00:00:01", "ETH-REL8"]
users = {slot: ["", "", "", ""] for slot in ("1", "2", "3")}
board = {"protected": False, "message": ""}


def answer(request):
    command, fields = request[0], request[1:]
    lines = []
    if command == "IP":
        lines.append("|".join(["IP"] + settings + identity))
        lines.append("INFO|GR|Device write protection is active (DIP switch 2): the data can't be changed."
                     if board["protected"] else "INFO|GG|The device data can be changed.")
    elif command == "USER":
        lines.append("|".join(["USER"] + users[fields[0]]))
    elif command == "MSG":
        lines.append("MSG|" + board["message"])
    elif command == "DIP2":
        board["protected"] = fields[0] == "1"
    elif command in ("SETIP", "SETUSER", "DELUSER", "DELALL"):
        if board["protected"]:
            board["message"] = "Device write protection is active: nothing was changed."
        elif command == "SETIP":
            settings[:] = fields[:4]
            board["message"] = "The new IP settings are stored."
        elif command == "SETUSER":
            users[fields[0]] = fields[1:5]
            board["message"] = "User " + fields[0] + " is stored."
        else:
            for slot in fields[:1] if command == "DELUSER" else list(users):
                users[slot] = ["", "", "", ""]
            board["message"] = "User " + fields[0] + " is deleted." if command == "DELUSER" else "All users are deleted."
        lines.append("MSGBOX")
    return ["NEWIP|" + ("2" if board["protected"] else "0")] + lines


class Handler(socketserver.StreamRequestHandler):
    def handle(self):
        request = self.rfile.readline().decode("utf-8").rstrip("\r\n").split("|")
        self.wfile.write("".join(line + "\n" for line in answer(request)).encode("utf-8"))


if __name__ == "__main__":
    socketserver.TCPServer.allow_reuse_address = True
    with socketserver.TCPServer(("127.0.0.1", int(sys.argv[1]) if len(sys.argv) > 1 else 5025), Handler) as server:
        server.serve_forever()
