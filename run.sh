#!/usr/bin/env bash
# Builds the program and the robot stand-in, starts the stand-in on 127.0.0.1 and then the program
# under Mono (in a virtual display when there is none). Log in with the address, port, user and
# password printed below.
set -euo pipefail
cd "$(dirname "$0")"
PORT="${ROBOT_PORT:-18080}" USER_NAME="${ROBOT_USER:-robot}" PASSWORD="${ROBOT_PASSWORD:-robot}"
dotnet build -v q stubs/RobotStandIn/RobotStandIn.vbproj
dotnet build -v q src/ProjectRovio.vbproj
mono stubs/RobotStandIn/bin/Debug/net48/RobotStandIn.exe --port "$PORT" --user "$USER_NAME" --password "$PASSWORD" &
ROBOT=$!
trap 'kill $ROBOT' EXIT
echo "Log in with IP Address 127.0.0.1, Port $PORT, User Name $USER_NAME, Password $PASSWORD"
if [ -z "${DISPLAY:-}" ]; then
  MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono src/bin/Debug/net48/ProjectRovio.exe
else
  MONO_IOMAP=all mono src/bin/Debug/net48/ProjectRovio.exe
fi
