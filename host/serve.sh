#!/bin/bash
# Builds every project, then serves the report page at / and the stand-in of the workspace SOAP
# services at the folder of the ReportService proxy's default Url, through nginx on 127.0.0.1:80
# and one fastcgi-mono-server4. With a command, runs it while the host is up, then stops the host
# and exits with the command's status; without one, serves until Ctrl-C or a kill stops both.
set -u
cd "$(dirname "$0")/.." || exit 1
root=$PWD
# Whether something accepts connections on 127.0.0.1 at port $1.
listening() {
	(exec 3<>"/dev/tcp/127.0.0.1/$1") 2>/dev/null
}
if listening 80; then
	echo "serve.sh: something already holds port 80 on 127.0.0.1; stop it first." >&2
	exit 1
fi
dotnet build || exit 1
url=$(grep -o 'http://localhost/[^"]*/FilterService.asmx' WindowsApplication1/ReportService/FilterService.vb)
vpath=${url#http://localhost}
vpath=${vpath%/FilterService.asmx}
mkdir -p host/run
fastcgi-mono-server4 --applications="/:$root/MyCustomReporting,$vpath:$root/stubs/WorkspaceService" --socket=tcp:127.0.0.1:9000 &
fastcgi=$!
nginx -p "$root/" -c host/nginx.conf &
web=$!
trap 'kill $fastcgi $web 2>/dev/null; wait' EXIT
trap 'exit 130' INT TERM
tries=0
until listening 80 && listening 9000; do
	if ((++tries == 50)); then
		echo "serve.sh: nginx or fastcgi-mono-server4 did not start." >&2
		exit 1
	fi
	sleep 0.2
done
echo "serve.sh: http://localhost/CustomReporting.aspx is served."
if (($#)); then
	"$@"
	exit
fi
wait
